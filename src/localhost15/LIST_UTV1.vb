' Holds a dataset with one table, LIST_UTV, whose seven columns are keyed by a unique, non-null
' integer ID. Typed table, row and event-argument classes are nested inside the dataset. The outer
' class builds its schema in InitClass and caches the table in tableLIST_UTV. InitVars refreshes
' that cache, and the table's cached column fields, after the schema is rebuilt by
' deserialization, XML reading, cloning or a removal from Tables or Relations. Rows come from the
' table's NewRowFromBuilder, so each is a LIST_UTVRow whose properties read through those cached
' columns. Base row events are re-raised as typed events carrying a LIST_UTVRowChangeEvent.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Web.Services.Protocols

Namespace localhost15
    
    <System.Serializable(),  _
     System.Xml.Serialization.XmlRootAttribute("LIST_UTV1"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class LIST_UTV1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached reference to the table named "LIST_UTV" in MyBase.Tables. InitClass sets it and
        ''' InitVars re-reads it. It is Nothing when that table has been removed or was absent from
        ''' a deserialized schema.
        ''' </summary>
        Private tableLIST_UTV As LIST_UTVDataTable
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema and
        ''' InitClass sets the same value again. Clone copies it by hand because it is a private
        ''' field.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' BeginInit/EndInit bracket InitClass so the table and its columns are added as one
            ' initialization batch.
            Me.BeginInit
            Me.InitClass
            ' One handler serves both the Tables and Relations collections. SchemaChanged only
            ' acts on removals, so the add made by InitClass above is ignored.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The final False tells the base DataSet not to build the schema itself; the branches
            ' below do it instead.
            MyBase.New(info, context, false)
            ' On a binary stream the base constructor has already restored the tables. Each
            ' LIST_UTVDataTable ran its own InitVars in its serialization constructor, so only the
            ' dataset's table field is rebound here (InitVars(False)).
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' XML path. The schema text is stored under the key "XmlSchema" and is parsed before
            ' the row data is read at the end.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            ' IncludeSchema parses the schema into a temporary plain DataSet. Its LIST_UTV table
            ' is wrapped in a typed table that copies only table-level settings, and the
            ' dataset-level properties are copied over. Merge with MissingSchemaAction.Add then
            ' brings in the columns and any other tables.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("LIST_UTV")) Is Nothing) Then
                    MyBase.Tables.Add(New LIST_UTVDataTable(ds.Tables("LIST_UTV")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Merge has just added the columns, so InitVars(True) rebinds both the table field
                ' and the table's column fields.
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the serialized rows into the schema built above. The handlers are attached
            ' only afterwards.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field, not a lookup, so it reflects the last InitClass or InitVars
        ''' and may be Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LIST_UTV() As LIST_UTVDataTable
            Get
                Return Me.tableLIST_UTV
            End Get
        End Property
        
        ''' <summary>
        ''' Overrides the base property so the chosen mode is kept in _schemaSerializationMode.
        ''' Clone and InitClass both read or set it.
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
        ''' The same collection as MyBase.Tables, shadowed only to hide it from designer
        ''' serialization.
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
        ''' Rebuilds the schema inside the same init bracket as the public constructor, but attaches
        ''' no SchemaChanged handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' The cast holds because the base Clone produces an instance of this type. InitVars
            ' then points the clone's cached fields at the tables the clone actually holds.
            Dim cln As LIST_UTV1 = CType(MyBase.Clone,LIST_UTV1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False here and in ShouldSerializeRelations keeps Tables and Relations out of
        ''' designer serialization, since InitClass recreates them.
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
            ' IncludeSchema: Reset empties the dataset so the typed table is rebuilt from the
            ' incoming XML. ds.ReadXml reads both schema and rows, and Merge copies columns and
            ' rows into this instance. Otherwise the XML is read into the existing schema and the
            ' cached fields are rebound.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("LIST_UTV")) Is Nothing) Then
                    MyBase.Tables.Add(New LIST_UTVDataTable(ds.Tables("LIST_UTV")))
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
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' Writes this dataset's schema into memory. The Nothing encoding lets the writer use
            ' its default.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinds the stream. Without it the reader would start at the end and parse no
            ' schema.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            ' Shorthand that also refreshes the table's column fields.
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Looks the table up by name. If no table named "LIST_UTV" exists the field becomes
            ' Nothing, and the table-level refresh below is skipped.
            Me.tableLIST_UTV = CType(MyBase.Tables("LIST_UTV"),LIST_UTVDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLIST_UTV) Is Nothing) Then
                    Me.tableLIST_UTV.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' DataSetName and Namespace set here feed GetSchemaSerializable. Both schema-provider
            ' methods read ds.Namespace from a fresh instance built by this method.
            Me.DataSetName = "LIST_UTV1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/LIST_UTV1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableLIST_UTV = New LIST_UTVDataTable()
            MyBase.Tables.Add(Me.tableLIST_UTV)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeLIST_UTV() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals matter. After the LIST_UTV table is removed, InitVars sets
            ' tableLIST_UTV to Nothing, so the property never returns a detached table. A relation
            ' removal just rebinds to the same table.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider named by the XmlSchemaProviderAttribute on the dataset class. A
        ''' temporary instance adds its full schema to xs. The returned type is a sequence holding
        ''' one wildcard element restricted to the dataset's namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As LIST_UTV1 = New LIST_UTV1()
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
        ''' Signature shared by the four typed row events of LIST_UTVDataTable.
        ''' </summary>
        Public Delegate Sub LIST_UTVRowChangeEventHandler(ByVal sender As Object, ByVal e As LIST_UTVRowChangeEvent)
        
        ''' <summary>
        ''' Typed table whose seven DataColumn fields are cached for LIST_UTVRow. It enumerates
        ''' Rows, so For Each yields each row as Object, to be cast to LIST_UTVRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class LIST_UTVDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' The seven column fields are filled by InitClass on construction and by InitVars by
            ''' name after a schema rebuild. Row properties go through them, so a stale or Nothing
            ''' field breaks row access.
            ''' </summary>
            Private columnID As System.Data.DataColumn
            
            Private columnID_SPEC As System.Data.DataColumn
            
            Private columnID_PACIENT As System.Data.DataColumn
            
            ''' <summary>
            ''' The column is named "DATE", but its field, table property and row property carry a
            ''' leading underscore. The ExtendedProperties set in InitClass record that mapping.
            ''' </summary>
            Private column_DATE As System.Data.DataColumn
            
            Private columnAKT As System.Data.DataColumn
            
            Private columnSTATUS_H As System.Data.DataColumn
            
            Private columnDATE_STATUS_H As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass, so the table already has its name when the
                ' columns are added.
                Me.TableName = "LIST_UTV"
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
                ' The base constructor restores columns and rows. InitVars then binds the column
                ' fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns its cached field, so it reflects the last InitClass or
            ''' InitVars call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ID_SPECColumn() As System.Data.DataColumn
                Get
                    Return Me.columnID_SPEC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ID_PACIENTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnID_PACIENT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property _DATEColumn() As System.Data.DataColumn
                Get
                    Return Me.column_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property AKTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAKT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUS_HColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSTATUS_H
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_STATUS_HColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDATE_STATUS_H
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted until AcceptChanges removes them.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LIST_UTVRow
                Get
                    ' The cast always succeeds because NewRowFromBuilder creates every row. An
                    ' index outside 0 to Count-1 throws from Rows.
                    Return CType(Me.Rows(index),LIST_UTVRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised from the On* overrides below, and only when a handler
            ''' is attached.
            ''' </summary>
            Public Event LIST_UTVRowChanging As LIST_UTVRowChangeEventHandler
            
            Public Event LIST_UTVRowChanged As LIST_UTVRowChangeEventHandler
            
            Public Event LIST_UTVRowDeleting As LIST_UTVRowChangeEventHandler
            
            Public Event LIST_UTVRowDeleted As LIST_UTVRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddLIST_UTVRow(ByVal row As LIST_UTVRow)
                ' The row must be a detached row made by this table's NewLIST_UTVRow. A row from
                ' another table, an already added row or a duplicate ID makes Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddLIST_UTVRow(ByVal ID As Integer, ByVal ID_SPEC As Integer, ByVal ID_PACIENT As Integer, ByVal _DATE As Date, ByVal AKT As Boolean, ByVal STATUS_H As Integer, ByVal DATE_STATUS_H As Date) As LIST_UTVRow
                ' Values go into ItemArray in column order: ID, ID_SPEC, ID_PACIENT, DATE, AKT,
                ' STATUS_H, DATE_STATUS_H. None of the parameters can carry DBNull; to leave a
                ' column null, use NewLIST_UTVRow with the Set…Null methods. Calling this twice
                ' with ID 5 fails the unique constraint on the second call, and that row is not
                ' added.
                Dim rowLIST_UTVRow As LIST_UTVRow = CType(Me.NewRow,LIST_UTVRow)
                Dim columnValuesArray() As Object = New Object() {ID, ID_SPEC, ID_PACIENT, _DATE, AKT, STATUS_H, DATE_STATUS_H}
                rowLIST_UTVRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLIST_UTVRow)
                Return rowLIST_UTVRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Integer) As LIST_UTVRow
                ' Rows.Find searches the primary key, which is ID because Constraint1 was created
                ' as the primary key. FindByID(7) returns the row with ID 7, or Nothing if there
                ' is none.
                Return CType(Me.Rows.Find(New Object() {ID}),LIST_UTVRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and adds its columns.
                ' InitVars then binds the clone's fields to its own columns rather than leaving
                ' them unset.
                Dim cln As LIST_UTVDataTable = CType(MyBase.Clone,LIST_UTVDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Lets the base Clone and Copy produce this typed table, which makes the cast in
                ' Clone valid.
                Return New LIST_UTVDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. A column missing from a deserialized schema
                ' leaves its field Nothing, and the matching row property then fails.
                Me.columnID = MyBase.Columns("ID")
                Me.columnID_SPEC = MyBase.Columns("ID_SPEC")
                Me.columnID_PACIENT = MyBase.Columns("ID_PACIENT")
                Me.column_DATE = MyBase.Columns("DATE")
                Me.columnAKT = MyBase.Columns("AKT")
                Me.columnSTATUS_H = MyBase.Columns("STATUS_H")
                Me.columnDATE_STATUS_H = MyBase.Columns("DATE_STATUS_H")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' Columns are added in the same order that AddLIST_UTVRow fills ItemArray. The six
                ' columns other than ID allow DBNull and have no default, so a new row starts with
                ' DBNull in them.
                Me.columnID = New System.Data.DataColumn("ID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnID_SPEC = New System.Data.DataColumn("ID_SPEC", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID_SPEC)
                Me.columnID_PACIENT = New System.Data.DataColumn("ID_PACIENT", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID_PACIENT)
                Me.column_DATE = New System.Data.DataColumn("DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                Me.column_DATE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_DATE")
                Me.column_DATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_DATEColumn")
                Me.column_DATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_DATE")
                Me.column_DATE.ExtendedProperties.Add("Generator_UserColumnName", "DATE")
                MyBase.Columns.Add(Me.column_DATE)
                Me.columnAKT = New System.Data.DataColumn("AKT", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAKT)
                Me.columnSTATUS_H = New System.Data.DataColumn("STATUS_H", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS_H)
                Me.columnDATE_STATUS_H = New System.Data.DataColumn("DATE_STATUS_H", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_STATUS_H)
                ' The True argument makes ID the table's PrimaryKey, which FindByID depends on. A
                ' new row's ID starts as DBNull, so adding it before ID is set throws because of
                ' AllowDBNull = False.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
                Me.columnID.AllowDBNull = false
                Me.columnID.Unique = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewLIST_UTVRow() As LIST_UTVRow
                Return CType(Me.NewRow,LIST_UTVRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New LIST_UTVRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LIST_UTVRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LIST_UTVRowChangedEvent) Is Nothing) Then
                    RaiseEvent LIST_UTVRowChanged(Me, New LIST_UTVRowChangeEvent(CType(e.Row,LIST_UTVRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LIST_UTVRowChangingEvent) Is Nothing) Then
                    RaiseEvent LIST_UTVRowChanging(Me, New LIST_UTVRowChangeEvent(CType(e.Row,LIST_UTVRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LIST_UTVRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LIST_UTVRowDeleted(Me, New LIST_UTVRowChangeEvent(CType(e.Row,LIST_UTVRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LIST_UTVRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LIST_UTVRowDeleting(Me, New LIST_UTVRowChangeEvent(CType(e.Row,LIST_UTVRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveLIST_UTVRow(ByVal row As LIST_UTVRow)
                ' Rows.Remove deletes the row and accepts the removal at once. The removal is
                ' therefore not kept as a pending change.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for the table on its own. The sequence is zero or more lax wildcards
            ''' from the XML Schema namespace, followed by one required lax wildcard from the
            ''' diffgram namespace. Fixed attributes carry the dataset namespace and the table type
            ''' name, and the full dataset schema is added to xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As LIST_UTV1 = New LIST_UTV1()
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
                attribute2.FixedValue = "LIST_UTVDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        ''' <summary>
        ''' Typed row. Its properties convert between column values and VB types through the owning
        ''' table's cached column fields.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class LIST_UTVRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, cast once when the row is built. NewRowFromBuilder guarantees it is a
            ''' LIST_UTVDataTable.
            ''' </summary>
            Private tableLIST_UTV As LIST_UTVDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableLIST_UTV = CType(Me.Table,LIST_UTVDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Integer
                Get
                    ' No DBNull wrapper here because the column disallows nulls. Reading ID on a
                    ' new row before it is set still throws InvalidCastException directly.
                    Return CType(Me(Me.tableLIST_UTV.IDColumn),Integer)
                End Get
                Set
                    Me(Me.tableLIST_UTV.IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID_SPEC() As Integer
                Get
                    ' Casting DBNull to Integer raises InvalidCastException, which is rethrown as
                    ' StrongTypingException naming the column. Call IsID_SPECNull first to avoid
                    ' it. The other nullable properties follow the same pattern.
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.ID_SPECColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ID_SPEC' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.ID_SPECColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID_PACIENT() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.ID_PACIENTColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ID_PACIENT' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.ID_PACIENTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property _DATE() As Date
                Get
                    Try 
                        ' The property is _DATE but the column is "DATE", as the exception text
                        ' shows.
                        Return CType(Me(Me.tableLIST_UTV._DATEColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DATE' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV._DATEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property AKT() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.AKTColumn),Boolean)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'AKT' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter cannot store a null. Use SetAKTNull to clear the value.
                    Me(Me.tableLIST_UTV.AKTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS_H() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.STATUS_HColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'STATUS_H' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.STATUS_HColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_STATUS_H() As Date
                Get
                    Try 
                        ' DATE_STATUS_H is a separate DateTime column. Setting STATUS_H does not
                        ' update it.
                        Return CType(Me(Me.tableLIST_UTV.DATE_STATUS_HColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DATE_STATUS_H' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.DATE_STATUS_HColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsID_SPECNull() As Boolean
                ' IsNull reports DBNull for the current version of the row. Each Is…Null /
                ' Set…Null pair guards and clears its property in the same way.
                Return Me.IsNull(Me.tableLIST_UTV.ID_SPECColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetID_SPECNull()
                ' Assigning DBNull goes through the normal column setter, so RowChanging and
                ' RowChanged still fire.
                Me(Me.tableLIST_UTV.ID_SPECColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsID_PACIENTNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.ID_PACIENTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetID_PACIENTNull()
                Me(Me.tableLIST_UTV.ID_PACIENTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function Is_DATENull() As Boolean
                ' Uses _DATEColumn, the underscored accessor for the column "DATE".
                Return Me.IsNull(Me.tableLIST_UTV._DATEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub Set_DATENull()
                Me(Me.tableLIST_UTV._DATEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsAKTNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.AKTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetAKTNull()
                Me(Me.tableLIST_UTV.AKTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUS_HNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.STATUS_HColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUS_HNull()
                Me(Me.tableLIST_UTV.STATUS_HColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_STATUS_HNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.DATE_STATUS_HColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_STATUS_HNull()
                ' Clears DATE_STATUS_H only. STATUS_H keeps its value.
                Me(Me.tableLIST_UTV.DATE_STATUS_HColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        ''' <summary>
        ''' Immutable pairing of a row and its DataRowAction, created by the table's On* overrides
        ''' for each typed event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class LIST_UTVRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Set once in the constructor and exposed only through read-only properties.
            ''' </summary>
            Private eventRow As LIST_UTVRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As LIST_UTVRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As LIST_UTVRow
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
