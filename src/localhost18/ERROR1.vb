' Holds error entries in a DataSet with one table, "ERROR", whose columns are ID (integer primary
' key), PROV (boolean), ERROR (integer) and MEMO (string of up to 256 characters), plus typed row
' and event-argument classes. InitClass builds the schema at construction. InitVars then keeps the
' cached table and column fields pointing at the live objects, and it is rerun after Clone,
' deserialization, XML reading and any removal from the Tables or Relations collections.
' Deserialization and ReadXmlSerializable take one of two paths, chosen by the schema
' serialization mode. The table's NewRowFromBuilder override makes every row an _ERRORRow, whose
' typed properties read through the column fields cached by the table.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost18
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("ERROR1"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class ERROR1
        Inherits DataSet
        
        ''' <summary>
        ''' Cached reference to the table named "ERROR". Rows and callers reach the table through
        ''' this field, so InitVars must refresh it whenever that table is replaced, cloned or
        ''' removed from the collection.
        ''' </summary>
        Private table_ERROR As _ERRORDataTable
        
        ''' <summary>
        ''' Backs the overridden SchemaSerializationMode property. It starts as IncludeSchema, and
        ''' Clone copies it to the new instance.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass so the table, its columns and its
            ' constraints are set up as one initialization batch.
            Me.BeginInit
            Me.InitClass
            ' The handler is attached only after InitClass, so adding the table during setup does
            ' not call SchemaChanged. Later changes to either collection are watched through this
            ' handler.
            Dim schemaChangedHandler As CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Passes false so the base leaves building the schema to this constructor.
            MyBase.New(info, context, false)
            ' With binary serialization the base has already restored the tables, and the typed
            ' table restores its own columns in its own constructor. Only the dataset's table
            ' field needs relinking, so InitVars(False) skips the column pass.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' For XML-based serialization, the schema text is stored under the "XmlSchema" key.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema the schema is parsed into a scratch DataSet, and the "ERROR"
            ' table is recreated as a typed table. The dataset-level settings are copied, and
            ' Merge with MissingSchemaAction.Add then brings in the columns and any other tables.
            ' Otherwise the schema is read straight into this instance.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("ERROR")) Is Nothing) Then
                    ' The copy constructor copies only table-level settings and no columns. The
                    ' columns arrive in the Merge call below.
                    MyBase.Tables.Add(New _ERRORDataTable(ds.Tables("ERROR")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Runs after Merge, because only then does the typed table have its columns for
                ' the column fields to find.
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the serialized row data into the schema built above, so it must come after
            ' either schema branch.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _ERROR() As _ERRORDataTable
            Get
                Return Me.table_ERROR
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            ' The base clone yields an instance of this class with a copied schema. InitVars is
            ' needed so the clone's field points at its own table and columns rather than at this
            ' instance's.
            Dim cln As ERROR1 = CType(MyBase.Clone,ERROR1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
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
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                ' Reset clears the current schema and data, so the table added below does not
                ' collide with an existing "ERROR" table.
                Me.Reset
                Dim ds As DataSet = New DataSet
                ds.ReadXml(reader)
                If (Not (ds.Tables("ERROR")) Is Nothing) Then
                    MyBase.Tables.Add(New _ERRORDataTable(ds.Tables("ERROR")))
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
                ' Without an included schema, the XML is read into the existing typed schema, and
                ' the cached fields are then relinked.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinds the stream. The writer leaves the position at the end, and reading from
            ' there would find no schema.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The lookup is by name and gives Nothing if no "ERROR" table exists. The cast fails
            ' if a table by that name is a plain DataTable rather than an _ERRORDataTable.
            Me.table_ERROR = CType(MyBase.Tables("ERROR"),_ERRORDataTable)
            If (initTable = true) Then
                If (Not (Me.table_ERROR) Is Nothing) Then
                    Me.table_ERROR.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "ERROR1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/ERROR1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            Me.table_ERROR = New _ERRORDataTable
            MyBase.Tables.Add(Me.table_ERROR)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerialize_ERROR() As Boolean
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
            Dim ds As ERROR1 = New ERROR1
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
        ''' Signature shared by the four typed row events of the table.
        ''' </summary>
        Public Delegate Sub _ERRORRowChangeEventHandler(ByVal sender As Object, ByVal e As _ERRORRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class _ERRORDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields are set by InitClass for new tables and by InitVars after cloning or
            ''' deserialization. They stay Nothing if a column of that name is missing.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnPROV As DataColumn
            
            Private column_ERROR As DataColumn
            
            Private columnMEMO As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "ERROR"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base restores the columns and rows, so InitVars only relinks the column
                ' fields.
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
            Public ReadOnly Property PROVColumn() As DataColumn
                Get
                    Return Me.columnPROV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property _ERRORColumn() As DataColumn
                Get
                    Return Me.column_ERROR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MEMOColumn() As DataColumn
                Get
                    Return Me.columnMEMO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _ERRORRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row of this table an
                    ' _ERRORRow.
                    Return CType(Me.Rows(index),_ERRORRow)
                End Get
            End Property
            
            Public Event _ERRORRowChanging As _ERRORRowChangeEventHandler
            
            Public Event _ERRORRowChanged As _ERRORRowChangeEventHandler
            
            Public Event _ERRORRowDeleting As _ERRORRowChangeEventHandler
            
            Public Event _ERRORRowDeleted As _ERRORRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub Add_ERRORRow(ByVal row As _ERRORRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function Add_ERRORRow(ByVal ID As Integer, ByVal PROV As Boolean, ByVal _ERROR As Integer, ByVal MEMO As String) As _ERRORRow
                Dim row_ERRORRow As _ERRORRow = CType(Me.NewRow,_ERRORRow)
                Dim columnValuesArray() As Object = New Object() {ID, PROV, _ERROR, MEMO}
                row_ERRORRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_ERRORRow)
                Return row_ERRORRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Integer) As _ERRORRow
                Return CType(Me.Rows.Find(New Object() {ID}),_ERRORRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _ERRORDataTable = CType(MyBase.Clone,_ERRORDataTable)
                ' The base clone is built through CreateInstance, so the cast holds. InitVars then
                ' points the column fields at the clone's own columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _ERRORDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnID = MyBase.Columns("ID")
                Me.columnPROV = MyBase.Columns("PROV")
                Me.column_ERROR = MyBase.Columns("ERROR")
                Me.columnMEMO = MyBase.Columns("MEMO")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnID = New DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnPROV = New DataColumn("PROV", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROV)
                Me.column_ERROR = New DataColumn("ERROR", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' These extended properties record the member names used for the ERROR column.
                ' They travel with the schema written by WriteXmlSchema.
                Me.column_ERROR.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_ERROR")
                Me.column_ERROR.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_ERRORColumn")
                Me.column_ERROR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_ERROR")
                Me.column_ERROR.ExtendedProperties.Add("Generator_UserColumnName", "ERROR")
                MyBase.Columns.Add(Me.column_ERROR)
                Me.columnMEMO = New DataColumn("MEMO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMEMO)
                ' The final True makes this constraint the primary key on ID, which Rows.Find in
                ' FindByID requires.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
                Me.columnID.AllowDBNull = false
                Me.columnID.Unique = true
                ' Values longer than 256 characters are rejected when assigned to MEMO.
                Me.columnMEMO.MaxLength = 256
                Me.ExtendedProperties.Add("Generator_RowClassName", "_ERRORRow")
                Me.ExtendedProperties.Add("Generator_RowEvArgName", "_ERRORRowChangeEvent")
                Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "_ERRORRowChangeEventHandler")
                Me.ExtendedProperties.Add("Generator_TableClassName", "_ERRORDataTable")
                Me.ExtendedProperties.Add("Generator_TablePropName", "_ERROR")
                Me.ExtendedProperties.Add("Generator_TableVarName", "table_ERROR")
                Me.ExtendedProperties.Add("Generator_UserTableName", "ERROR")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function New_ERRORRow() As _ERRORRow
                ' Creates a detached row with the table's columns. It joins the table only through
                ' Add_ERRORRow or Rows.Add.
                Return CType(Me.NewRow,_ERRORRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _ERRORRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_ERRORRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handlers run first. The typed event is raised only when it has subscribers,
                ' and it wraps the row and action in an _ERRORRowChangeEvent.
                MyBase.OnRowChanged(e)
                If (Not (Me._ERRORRowChangedEvent) Is Nothing) Then
                    RaiseEvent _ERRORRowChanged(Me, New _ERRORRowChangeEvent(CType(e.Row,_ERRORRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before a change is committed, in the same order as OnRowChanged: base
                ' first, then the typed event.
                MyBase.OnRowChanging(e)
                If (Not (Me._ERRORRowChangingEvent) Is Nothing) Then
                    RaiseEvent _ERRORRowChanging(Me, New _ERRORRowChangeEvent(CType(e.Row,_ERRORRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after a row is deleted, using the same pattern as the other row events.
                MyBase.OnRowDeleted(e)
                If (Not (Me._ERRORRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _ERRORRowDeleted(Me, New _ERRORRowChangeEvent(CType(e.Row,_ERRORRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before a row is deleted, using the same pattern as the other row events.
                MyBase.OnRowDeleting(e)
                If (Not (Me._ERRORRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _ERRORRowDeleting(Me, New _ERRORRowChangeEvent(CType(e.Row,_ERRORRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub Remove_ERRORRow(ByVal row As _ERRORRow)
                ' Removes the row from the collection outright, unlike Delete, which only marks
                ' it.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As ERROR1 = New ERROR1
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
                attribute2.FixedValue = "_ERRORDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class _ERRORRow
            Inherits DataRow
            
            ''' <summary>
            ''' The owning typed table, captured once at construction and used by every typed
            ''' property.
            ''' </summary>
            Private table_ERROR As _ERRORDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Me.Table is already set by the builder, and NewRowFromBuilder guarantees it is
                ' an _ERRORDataTable.
                Me.table_ERROR = CType(Me.Table,_ERRORDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Integer
                Get
                    ' ID has no DBNull wrapping. On a new row whose ID is not yet set, the getter
                    ' raises the cast's own InvalidCastException.
                    Return CType(Me(Me.table_ERROR.IDColumn),Integer)
                End Get
                Set
                    Me(Me.table_ERROR.IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PROV() As Boolean
                Get
                    ' Casting DBNull to Boolean raises InvalidCastException, which is rethrown as
                    ' StrongTypingException. Callers can check IsPROVNull first to avoid it.
                    Try 
                        Return CType(Me(Me.table_ERROR.PROVColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PROV' in table 'ERROR' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ERROR.PROVColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property _ERROR() As Integer
                Get
                    ' Same pattern as PROV: a DBNull value surfaces as StrongTypingException. Use
                    ' Is_ERRORNull to check first.
                    Try 
                        Return CType(Me(Me.table_ERROR._ERRORColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ERROR' in table 'ERROR' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ERROR._ERRORColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MEMO() As String
                Get
                    ' A DBNull MEMO fails the String cast and is rethrown as
                    ' StrongTypingException. Use IsMEMONull to test first.
                    Try 
                        Return CType(Me(Me.table_ERROR.MEMOColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MEMO' in table 'ERROR' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_ERROR.MEMOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPROVNull() As Boolean
                Return Me.IsNull(Me.table_ERROR.PROVColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPROVNull()
                ' Stores DBNull. This is allowed because only the ID column disallows nulls.
                Me(Me.table_ERROR.PROVColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function Is_ERRORNull() As Boolean
                Return Me.IsNull(Me.table_ERROR._ERRORColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub Set_ERRORNull()
                Me(Me.table_ERROR._ERRORColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMEMONull() As Boolean
                Return Me.IsNull(Me.table_ERROR.MEMOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMEMONull()
                Me(Me.table_ERROR.MEMOColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class _ERRORRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row and action captured from the table's DataRowChangeEventArgs when the event is
            ''' raised.
            ''' </summary>
            Private eventRow As _ERRORRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As _ERRORRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As _ERRORRow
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
