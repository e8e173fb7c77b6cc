' Holds a typed DataSet, RF1, with one table "RF" of five columns, a typed row class for reading
' and writing those columns, and the event-argument class returned when an asynchronous call
' completes with an RF1. The default constructors build the schema through InitClass. The
' deserialization paths instead rebuild the schema from a schema string, XML or binary data, and
' then call InitVars. InitVars rebinds the cached tableRF and column fields by name, so the typed
' accessors keep working. SchemaChanged runs InitVars again whenever a table is removed. Rows are
' always created through NewRowFromBuilder, which is why casts to RFRow in the indexer, events and
' enumerator succeed.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost8
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("RF1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class RF1
        Inherits DataSet
        
        ''' <summary>
        ''' Cached reference to the table named "RF" in Tables, so the RF property avoids a lookup.
        ''' InitVars refreshes it after cloning, deserialization or table removal. It is Nothing
        ''' when no table of that name exists.
        ''' </summary>
        Private tableRF As RFDataTable
        
        ''' <summary>
        ''' Starts as IncludeSchema, and InitClass sets it again. Clone copies it to the new
        ''' instance.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' BeginInit and EndInit wrap InitClass so the RF table and its columns are built as one
        ''' initialization. The shared handler is wired after the table exists. It reacts only to
        ''' removals, by rebinding the cached fields.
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
        ''' Passing False to the base constructor leaves schema construction to this constructor. In
        ''' binary form the base constructor has already restored the tables. Only tableRF needs
        ''' rebinding, so InitVars(False) skips the table's own rebind, which RFDataTable's
        ''' serialization constructor already performs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema travels as a string. In IncludeSchema mode it is loaded into a scratch
            ' DataSet first, so the RF table can be wrapped in an RFDataTable before any columns
            ' are merged in. Otherwise the schema is read directly into this instance.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' Only a table named exactly "RF" is wrapped. If the incoming schema lacks it,
                ' Merge adds nothing typed and tableRF stays Nothing after InitVars.
                If (Not (ds.Tables("RF")) Is Nothing) Then
                    ' The Friend constructor copies table-level settings only. The columns arrive
                    ' with the Merge call below, which uses MissingSchemaAction.Add.
                    MyBase.Tables.Add(New RFDataTable(ds.Tables("RF")))
                End If
                ' Dataset-level identity and settings are taken from the scratch DataSet before
                ' the merge, so this instance carries the incoming name, namespace, locale and
                ' constraint rule.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Full InitVars here, because the columns only exist after Merge and the table's
                ' column fields must be bound to them.
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is restored only after the schema is in place, so the values have columns
            ' to land in.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field rather than looking the table up, so it reflects the last
        ''' InitVars call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property RF() As RFDataTable
            Get
                Return Me.tableRF
            End Get
        End Property
        
        ''' <summary>
        ''' Plain field-backed property. Deserialization decides the incoming mode with
        ''' DetermineSchemaSerializationMode, not with this value.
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
        ''' Same collection as the base property. Shadowing it only lets this class mark it Hidden
        ''' for designer serialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Same collection as the base property, shadowed only to hide it from designer
        ''' serialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Rebuilds the typed schema the same way as the default constructor, but without wiring
        ''' the SchemaChanged handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone copies the schema. InitVars then points tableRF and the column fields at
        ''' the clone's own table and columns. The serialization mode lives in this class's field,
        ''' so it is copied separately.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As RF1 = CType(MyBase.Clone,RF1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False keeps Tables out of designer serialization, since InitClass recreates
        ''' the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps Relations out of designer serialization as well.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' In IncludeSchema mode, Reset first clears the existing tables. That removal fires
        ''' SchemaChanged, which briefly sets tableRF to Nothing. The XML, schema and data alike, is
        ''' then read into a scratch DataSet, rewrapped and merged, as in the serialization
        ''' constructor. Otherwise the XML is read into the existing schema, and InitVars rebinds
        ''' the fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("RF")) Is Nothing) Then
                    MyBase.Tables.Add(New RFDataTable(ds.Tables("RF")))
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
        
        ''' <summary>
        ''' The schema is written to a memory stream and parsed back as an XmlSchema. The stream is
        ''' rewound to position 0 first; without that the reader would start at the end and find no
        ''' schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Full rebind, covering tableRF and the table's column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Looks the table up by name. The result is Nothing if no "RF" table exists. The CType
        ''' fails with InvalidCastException if an "RF" table exists that is not an RFDataTable. Pass
        ''' False when the table has already bound its own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableRF = CType(MyBase.Tables("RF"),RFDataTable)
            If (initTable = true) Then
                If (Not (Me.tableRF) Is Nothing) Then
                    Me.tableRF.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the dataset identity and namespace used by the XML schema, then creates and adds
        ''' the single RF table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "RF1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/RF1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            Me.tableRF = New RFDataTable()
            MyBase.Tables.Add(Me.tableRF)
        End Sub
        
        ''' <summary>
        ''' Keeps the RF property out of designer serialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeRF() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Additions are ignored. Only a removal triggers InitVars, so removing the RF table leaves
        ''' tableRF as Nothing instead of pointing at a detached table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Serves as the XML schema provider for RF1. It adds the full schema of a freshly built
        ''' RF1 to the set. It returns a type whose content is one xs:any in the dataset's
        ''' namespace, so the content is validated against that added schema. Every call constructs
        ''' a new RF1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As RF1 = New RF1()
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
        ''' Signature shared by the four typed row events, which carry an RFRowChangeEvent.
        ''' </summary>
        Public Delegate Sub RFRowChangeEventHandler(ByVal sender As Object, ByVal e As RFRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class RFDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields are cached by InitClass or InitVars, and the RFRow accessors use them.
            ''' Each is Nothing if InitVars cannot find its column by name.
            ''' </summary>
            Private columnRF As DataColumn
            
            Private columnNAIMRF As DataColumn
            
            Private columnOKATOREG As DataColumn
            
            Private columnRUKOV As DataColumn
            
            Private columnOUZTRF As DataColumn
            
            ''' <summary>
            ''' TableName is set before InitClass, so the table is named "RF" before its columns are
            ''' added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "RF"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings, never columns or rows; callers merge those in
            ''' afterward. CaseSensitive, Locale and Namespace are copied only when they differ from
            ''' the source's DataSet, so matching values are left to come from the DataSet this
            ''' table joins. The source table must belong to a DataSet.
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
            ''' The base constructor restores the columns from the stream. InitVars then binds the
            ''' cached column fields to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RFColumn() As DataColumn
                Get
                    Return Me.columnRF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NAIMRFColumn() As DataColumn
                Get
                    Return Me.columnNAIMRF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OKATOREGColumn() As DataColumn
                Get
                    Return Me.columnOKATOREG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RUKOVColumn() As DataColumn
                Get
                    Return Me.columnRUKOV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OUZTRFColumn() As DataColumn
                Get
                    Return Me.columnOUZTRF
                End Get
            End Property
            
            ''' <summary>
            ''' Returns Rows.Count, which includes rows marked Deleted that are not yet accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast holds because NewRowFromBuilder makes every row an RFRow. An index outside
            ''' the rows fails in the Rows indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As RFRow
                Get
                    Return CType(Me.Rows(index),RFRow)
                End Get
            End Property
            
            Public Event RFRowChanging As RFRowChangeEventHandler
            
            Public Event RFRowChanged As RFRowChangeEventHandler
            
            Public Event RFRowDeleting As RFRowChangeEventHandler
            
            Public Event RFRowDeleted As RFRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRFRow. A row from another table, or one
            ''' already added, is rejected by Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddRFRow(ByVal row As RFRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The array order must match the column order set in InitClass: RF, NAIMRF, OKATOREG,
            ''' RUKOV, OUZTRF. A string longer than its column's MaxLength is rejected; a
            ''' 41-character NAIMRF fails because that limit is 40.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddRFRow(ByVal RF As Integer, ByVal NAIMRF As String, ByVal OKATOREG As Integer, ByVal RUKOV As String, ByVal OUZTRF As String) As RFRow
                Dim rowRFRow As RFRow = CType(Me.NewRow,RFRow)
                Dim columnValuesArray() As Object = New Object() {RF, NAIMRF, OKATOREG, RUKOV, OUZTRF}
                rowRFRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowRFRow)
                Return rowRFRow
            End Function
            
            ''' <summary>
            ''' Hands out the row collection's enumerator, so For Each over the table yields RFRow
            ''' objects typed as Object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance and copies the columns.
            ''' InitVars then binds the copy's column fields to its own columns instead of leaving
            ''' them unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As RFDataTable = CType(MyBase.Clone,RFDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone produce an RFDataTable rather than a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New RFDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each field by column name. A column that is missing or renamed leaves its
            ''' field Nothing, and the matching RFRow accessor then fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnRF = MyBase.Columns("RF")
                Me.columnNAIMRF = MyBase.Columns("NAIMRF")
                Me.columnOKATOREG = MyBase.Columns("OKATOREG")
                Me.columnRUKOV = MyBase.Columns("RUKOV")
                Me.columnOUZTRF = MyBase.Columns("OUZTRF")
            End Sub
            
            ''' <summary>
            ''' The add order fixes the ItemArray order used by AddRFRow. Only the three string
            ''' columns get length limits: 40, 40 and 255 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnRF = New DataColumn("RF", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRF)
                Me.columnNAIMRF = New DataColumn("NAIMRF", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAIMRF)
                Me.columnOKATOREG = New DataColumn("OKATOREG", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOKATOREG)
                Me.columnRUKOV = New DataColumn("RUKOV", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRUKOV)
                Me.columnOUZTRF = New DataColumn("OUZTRF", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOUZTRF)
                Me.columnNAIMRF.MaxLength = 40
                Me.columnRUKOV.MaxLength = 40
                Me.columnOUZTRF.MaxLength = 255
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It is not in Rows until it is
            ''' passed to AddRFRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewRFRow() As RFRow
                Return CType(Me.NewRow,RFRow)
            End Function
            
            ''' <summary>
            ''' This override makes every row created by the table an RFRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New RFRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(RFRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the untyped RowChanged subscribers see the change
            ''' before the typed ones. The typed event is raised only when something is subscribed,
            ''' which the hidden backing field shows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.RFRowChangedEvent) Is Nothing) Then
                    RaiseEvent RFRowChanged(Me, New RFRowChangeEvent(CType(e.Row,RFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same order as OnRowChanged: base RowChanging first, then the typed event, only if it
            ''' has subscribers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.RFRowChangingEvent) Is Nothing) Then
                    RaiseEvent RFRowChanging(Me, New RFRowChangeEvent(CType(e.Row,RFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Base RowDeleted first, then the typed RFRowDeleted, only when it is subscribed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.RFRowDeletedEvent) Is Nothing) Then
                    RaiseEvent RFRowDeleted(Me, New RFRowChangeEvent(CType(e.Row,RFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Base RowDeleting first, then the typed RFRowDeleting, only when it is subscribed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.RFRowDeletingEvent) Is Nothing) Then
                    RaiseEvent RFRowDeleting(Me, New RFRowChangeEvent(CType(e.Row,RFRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection outright rather than marking it
            ''' Deleted, so no deletion is left pending for later change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveRFRow(ByVal row As RFRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table's XML content. It adds the dataset schema, then allows any
            ''' number of elements from the XML Schema namespace, for an inline schema, followed by
            ''' one diffgram element; both are processed laxly. A MaxOccurs of Decimal.MaxValue
            ''' means unbounded. Two fixed attributes carry the dataset namespace and the table type
            ''' name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As RF1 = New RF1()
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
                attribute2.FixedValue = "RFDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Partial Public Class RFRow
            Inherits DataRow
            
            ''' <summary>
            ''' The owning table is captured once at construction, so every accessor reaches the
            ''' cached column fields without a lookup.
            ''' </summary>
            Private tableRF As RFDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableRF = CType(Me.Table,RFDataTable)
            End Sub
            
            ''' <summary>
            ''' A DBNull value fails the Integer cast, and that failure is rethrown as
            ''' StrongTypingException. Callers should check IsRFNull first. The setter stores the
            ''' value through the cached column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RF() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableRF.RFColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RF' in table 'RF' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableRF.RFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A string column read with a cast. DBNull fails the cast and surfaces as
            ''' StrongTypingException, so call IsNAIMRFNull first. Values over 40 characters are
            ''' rejected on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NAIMRF() As String
                Get
                    Try 
                        Return CType(Me(Me.tableRF.NAIMRFColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAIMRF' in table 'RF' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableRF.NAIMRFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as RF: a stored DBNull surfaces as StrongTypingException instead of a
            ''' default of zero.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OKATOREG() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableRF.OKATOREGColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OKATOREG' in table 'RF' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableRF.OKATOREGColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 40 characters on set. A DBNull value makes the getter
            ''' throw StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RUKOV() As String
                Get
                    Try 
                        Return CType(Me(Me.tableRF.RUKOVColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RUKOV' in table 'RF' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableRF.RUKOVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 255 characters on set. A DBNull value makes the getter
            ''' throw StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OUZTRF() As String
                Get
                    Try 
                        Return CType(Me(Me.tableRF.OUZTRFColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OUZTRF' in table 'RF' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableRF.OUZTRFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The only way to read the null state of RF without an exception, since the getter
            ''' throws on DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRFNull() As Boolean
                Return Me.IsNull(Me.tableRF.RFColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull. After this, the RF getter throws until a value is set again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRFNull()
                Me(Me.tableRF.RFColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null check to call before reading NAIMRF.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNAIMRFNull() As Boolean
                Return Me.IsNull(Me.tableRF.NAIMRFColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in NAIMRF, which makes its getter throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNAIMRFNull()
                Me(Me.tableRF.NAIMRFColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null check to call before reading OKATOREG.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOKATOREGNull() As Boolean
                Return Me.IsNull(Me.tableRF.OKATOREGColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in OKATOREG, which makes its getter throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOKATOREGNull()
                Me(Me.tableRF.OKATOREGColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null check to call before reading RUKOV.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRUKOVNull() As Boolean
                Return Me.IsNull(Me.tableRF.RUKOVColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in RUKOV, which makes its getter throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRUKOVNull()
                Me(Me.tableRF.RUKOVColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null check to call before reading OUZTRF.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOUZTRFNull() As Boolean
                Return Me.IsNull(Me.tableRF.OUZTRFColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in OUZTRF, which makes its getter throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOUZTRFNull()
                Me(Me.tableRF.OUZTRFColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class RFRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The row the event concerns, as cast from the untyped event arguments.
            ''' </summary>
            Private eventRow As RFRow
            
            ''' <summary>
            ''' The DataRowAction copied from the untyped event, such as Add, Change or Delete.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores both values unchanged. The table's On… overrides build one of these per
            ''' raised event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As RFRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As RFRow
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

Namespace localhost8
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CallRFCompletedEventHandler(ByVal sender As Object, ByVal e As CallRFCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class CallRFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result values of the completed call. Only the first element is read, as an RF1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception, cancellation flag and user state go to the base class, which decides
        ''' whether Result may be read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' RaiseExceptionIfNecessary throws when the call failed or was cancelled, so the cast of
        ''' the first result is reached only after a successful completion.
        ''' </summary>
        Public ReadOnly Property Result() As RF1
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RF1)
            End Get
        End Property
    End Class
End Namespace
