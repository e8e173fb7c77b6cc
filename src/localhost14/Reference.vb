' Holds a strongly typed DataSet with one table of four nullable Double columns, plus the
' completion arguments through which an asynchronous web service call returns that DataSet. The
' DataSet builds its table in InitClass. After deserialization, XML reading or cloning, it
' re-binds its cached table field through InitVars, which in turn makes the table re-fetch its
' column fields by name. Rows are created through the table's NewRowFromBuilder, so rows made by
' NewRow are the typed row class, and each row caches its owning table to reach the column
' objects. Row events from the base table are raised again as typed events carrying the typed row
' and the action. The completion arguments keep the raw result array and cast its first element to
' the DataSet only when Result is read.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost14
    
    ''' <summary>
    ''' DataSet with one typed table. XmlSchemaProvider makes XmlSerializer ask
    ''' GetTypedDataSetSchema for this type's schema instead of reflecting over its members, and
    ''' XmlRoot fixes the root element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("D_RIGHT1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class D_RIGHT1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached reference to the table named D_RIGHT in Tables. InitVars keeps it in step with
        ''' the collection, and it is Nothing whenever no table of that name is present.
        ''' </summary>
        Private tableD_RIGHT As D_RIGHTDataTable
        
        ''' <summary>
        ''' Backing field for the SchemaSerializationMode override. It starts as IncludeSchema, so
        ''' serialized output carries the schema unless a caller changes it.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so the table and its columns are added as
            ' one initialization. The handlers are attached only after the table exists, and they
            ' re-bind the cached field whenever a table or relation is later removed.
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. It restores either from binary data or from an XML schema
        ''' string plus serialized data, and it attaches the removal handlers as its last step in
        ''' both branches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Passing false tells the base constructor not to build the schema itself, so the
            ' branches below must do it.
            MyBase.New(info, context, false)
            ' For binary data the base has already rebuilt the tables, so InitVars(false) only
            ' re-binds the cached table field and leaves the table's columns to the table's own
            ' deserialization constructor.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema travels as a string under the "XmlSchema" entry.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            ' With an included schema, the schema is parsed into a scratch DataSet first so that a
            ' table named D_RIGHT can be recreated as the typed table before merging.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("D_RIGHT")) Is Nothing) Then
                    ' This constructor copies only the name and a few settings, not columns; the
                    ' Merge below then adds the columns from the scratch DataSet because
                    ' MissingSchemaAction.Add is passed.
                    MyBase.Tables.Add(New D_RIGHTDataTable(ds.Tables("D_RIGHT")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' preserveChanges is False and missing schema is added, so tables and columns
                ' absent from this instance come across from the scratch DataSet.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Run only after Merge, so the table's column fields find columns that now exist.
                Me.InitVars
            Else
                ' With the schema excluded, the schema string is read straight into this instance.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the row data stored in the serialization info into the tables just built.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field, not a fresh lookup. It is Nothing if the table was removed or
        ''' never restored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property D_RIGHT() As D_RIGHTDataTable
            Get
                Return Me.tableD_RIGHT
            End Get
        End Property
        
        ''' <summary>
        ''' Stores the mode in this class's own field. Clone copies it to the copy.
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
        ''' Shadows the base collection only to mark it Hidden for designer serialization; it
        ''' returns the same collection.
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
        ''' Base DataSet hook that rebuilds the schema by the same steps as the public constructor,
        ''' without attaching the removal handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            Dim cln As D_RIGHT1 = CType(MyBase.Clone,D_RIGHT1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False keeps the Tables collection out of designer serialization; the table is
        ''' recreated by InitClass instead.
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
        ''' Called when the DataSet is read as IXmlSerializable. It mirrors the deserialization
        ''' constructor but reads schema and data from one XML reader.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset clears existing tables so the incoming table replaces the one built by
                ' InitClass instead of clashing with it; the removal fires SchemaChanged, which
                ' sets the cached field to Nothing until InitVars runs below.
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' The scratch DataSet reads both schema and rows, and Merge below brings both
                ' across.
                ds.ReadXml(reader)
                If (Not (ds.Tables("D_RIGHT")) Is Nothing) Then
                    MyBase.Tables.Add(New D_RIGHTDataTable(ds.Tables("D_RIGHT")))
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
                ' Without an included schema, the XML is read into the existing typed table, and
                ' then the fields are re-bound.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces this DataSet's schema as an XmlSchema object by writing it to memory and
        ''' parsing it back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' The writer leaves the stream at its end, so it is rewound before the schema is read
            ' back.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableD_RIGHT = CType(MyBase.Tables("D_RIGHT"),D_RIGHTDataTable)
            If (initTable = true) Then
                If (Not (Me.tableD_RIGHT) Is Nothing) Then
                    Me.tableD_RIGHT.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "D_RIGHT1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/D_RIGHT1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableD_RIGHT = New D_RIGHTDataTable()
            MyBase.Tables.Add(Me.tableD_RIGHT)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeD_RIGHT() As Boolean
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
            Dim ds As D_RIGHT1 = New D_RIGHT1()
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
        ''' Signature of the table's four typed row events.
        ''' </summary>
        Public Delegate Sub D_RIGHTRowChangeEventHandler(ByVal sender As Object, ByVal e As D_RIGHTRowChangeEvent)
        
        ''' <summary>
        ''' Typed table. Its XmlSchemaProvider points XmlSerializer at GetTypedTableSchema.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class D_RIGHTDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields are set by InitClass for a new table, or looked up by name in InitVars
            ''' after cloning or deserialization; the row accessors read them.
            ''' </summary>
            Private columnKAT As System.Data.DataColumn
            
            Private columnSTATUS As System.Data.DataColumn
            
            Private columnD As System.Data.DataColumn
            
            Private columnREZ As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "D_RIGHT"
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
                ' Locales are compared by their ToString names, so two equal culture objects count
                ' as the same.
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
            Public ReadOnly Property KATColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKAT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSTATUS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DColumn() As System.Data.DataColumn
                Get
                    Return Me.columnD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property REZColumn() As System.Data.DataColumn
                Get
                    Return Me.columnREZ
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count, hidden from property browsers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As D_RIGHTRow
                Get
                    Return CType(Me.Rows(index),D_RIGHTRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These events are raised from the OnRow overrides below, after the base table's own
            ''' events for the same change.
            ''' </summary>
            Public Event D_RIGHTRowChanging As D_RIGHTRowChangeEventHandler
            
            Public Event D_RIGHTRowChanged As D_RIGHTRowChangeEventHandler
            
            Public Event D_RIGHTRowDeleting As D_RIGHTRowChangeEventHandler
            
            Public Event D_RIGHTRowDeleted As D_RIGHTRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddD_RIGHTRow(ByVal row As D_RIGHTRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddD_RIGHTRow(ByVal KAT As Double, ByVal STATUS As Double, ByVal D As Double, ByVal REZ As Double) As D_RIGHTRow
                Dim rowD_RIGHTRow As D_RIGHTRow = CType(Me.NewRow,D_RIGHTRow)
                Dim columnValuesArray() As Object = New Object() {KAT, STATUS, D, REZ}
                rowD_RIGHTRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowD_RIGHTRow)
                Return rowD_RIGHTRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As D_RIGHTDataTable = CType(MyBase.Clone,D_RIGHTDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New D_RIGHTDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnKAT = MyBase.Columns("KAT")
                Me.columnSTATUS = MyBase.Columns("STATUS")
                Me.columnD = MyBase.Columns("D")
                Me.columnREZ = MyBase.Columns("REZ")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnKAT = New System.Data.DataColumn("KAT", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKAT)
                Me.columnSTATUS = New System.Data.DataColumn("STATUS", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnD = New System.Data.DataColumn("D", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnD)
                Me.columnREZ = New System.Data.DataColumn("REZ", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnREZ)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewD_RIGHTRow() As D_RIGHTRow
                Return CType(Me.NewRow,D_RIGHTRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New D_RIGHTRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(D_RIGHTRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.D_RIGHTRowChangedEvent) Is Nothing) Then
                    RaiseEvent D_RIGHTRowChanged(Me, New D_RIGHTRowChangeEvent(CType(e.Row,D_RIGHTRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Fires before the change is committed. An exception thrown by a handler
                ' propagates back out of the change that raised the event.
                MyBase.OnRowChanging(e)
                If (Not (Me.D_RIGHTRowChangingEvent) Is Nothing) Then
                    RaiseEvent D_RIGHTRowChanging(Me, New D_RIGHTRowChangeEvent(CType(e.Row,D_RIGHTRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.D_RIGHTRowDeletedEvent) Is Nothing) Then
                    RaiseEvent D_RIGHTRowDeleted(Me, New D_RIGHTRowChangeEvent(CType(e.Row,D_RIGHTRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.D_RIGHTRowDeletingEvent) Is Nothing) Then
                    RaiseEvent D_RIGHTRowDeleting(Me, New D_RIGHTRowChangeEvent(CType(e.Row,D_RIGHTRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveD_RIGHTRow(ByVal row As D_RIGHTRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As D_RIGHT1 = New D_RIGHT1()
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
                attribute2.FixedValue = "D_RIGHTDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class D_RIGHTRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, cached once so each accessor reaches its column without a lookup.
            ''' </summary>
            Private tableD_RIGHT As D_RIGHTDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableD_RIGHT = CType(Me.Table,D_RIGHTDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KAT() As Double
                Get
                    Try 
                        ' A DBNull value cannot be cast to Double. The InvalidCastException is
                        ' turned into a StrongTypingException, so call IsKATNull before reading a
                        ' nullable value.
                        Return CType(Me(Me.tableD_RIGHT.KATColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KAT' in table 'D_RIGHT' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Accepts only a Double; to clear the value use SetKATNull.
                    Me(Me.tableD_RIGHT.KATColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS() As Double
                Get
                    Try 
                        ' Same DBNull-to-StrongTypingException conversion as KAT; check
                        ' IsSTATUSNull first.
                        Return CType(Me(Me.tableD_RIGHT.STATUSColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'STATUS' in table 'D_RIGHT' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableD_RIGHT.STATUSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property D() As Double
                Get
                    Try 
                        ' Same pattern for D: reading DBNull throws StrongTypingException, so
                        ' check IsDNull first.
                        Return CType(Me(Me.tableD_RIGHT.DColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'D' in table 'D_RIGHT' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableD_RIGHT.DColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property REZ() As Double
                Get
                    Try 
                        ' Same pattern for REZ: check IsREZNull before reading.
                        Return CType(Me(Me.tableD_RIGHT.REZColumn),Double)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'REZ' in table 'D_RIGHT' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableD_RIGHT.REZColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKATNull() As Boolean
                ' True when the stored value is DBNull, which is the state in which the KAT getter
                ' would throw.
                Return Me.IsNull(Me.tableD_RIGHT.KATColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKATNull()
                ' Writing DBNull is the only way to clear the column, because the setter takes a
                ' Double.
                Me(Me.tableD_RIGHT.KATColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUSNull() As Boolean
                Return Me.IsNull(Me.tableD_RIGHT.STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUSNull()
                Me(Me.tableD_RIGHT.STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDNull() As Boolean
                Return Me.IsNull(Me.tableD_RIGHT.DColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDNull()
                Me(Me.tableD_RIGHT.DColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsREZNull() As Boolean
                Return Me.IsNull(Me.tableD_RIGHT.REZColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetREZNull()
                Me(Me.tableD_RIGHT.REZColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class D_RIGHTRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row and action are captured once when the event is raised and exposed read-only.
            ''' </summary>
            Private eventRow As D_RIGHTRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As D_RIGHTRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As D_RIGHTRow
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CallD_RIGHTCompletedEventHandler(ByVal sender As Object, ByVal e As CallD_RIGHTCompletedEventArgs)
    
    ''' <summary>
    ''' Completion arguments for the asynchronous call whose result is the DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CallD_RIGHTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result values from the call; the first element is the returned DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend so only code in this assembly builds it; the error and cancellation state go to
        ''' the base arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As D_RIGHT1
            Get
                ' Throws instead of returning when the call failed or was cancelled, so check
                ' Error and Cancelled before reading Result. Otherwise the first result is cast to
                ' the DataSet.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),D_RIGHT1)
            End Get
        End Property
    End Class
End Namespace
