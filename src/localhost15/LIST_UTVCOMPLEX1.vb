' Defines a strongly typed DataSet that holds one table, LIST_UTV, with thirteen columns keyed by
' a unique, non-null integer ID. The DataSet builds or restores that table through its
' constructors, XML reading and cloning. Most of these rebuild paths end by calling InitVars to
' re-bind the cached table reference, and the table does the same for its cached DataColumn
' objects, which the row class's typed properties use to read and write cells. The table overrides
' the base row-event hooks to re-raise each change as a typed event carrying a LIST_UTVRow and its
' DataRowAction.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost15
    
    ''' <summary>
    ''' XmlSchemaProvider points XmlSerializer at the shared GetTypedDataSetSchema method for this
    ''' type's schema. XmlRoot fixes the root element name, and Serializable allows the protected
    ''' serialization constructor to be used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("LIST_UTVCOMPLEX1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class LIST_UTVCOMPLEX1
        Inherits DataSet
        
        ''' <summary>
        ''' Cached reference to the LIST_UTV table in Tables; InitClass sets it for a new instance,
        ''' and InitVars re-reads it by name, leaving Nothing when no such table exists.
        ''' </summary>
        Private tableLIST_UTV As LIST_UTVDataTable
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode; it starts as IncludeSchema, so
        ''' serialized forms carry the schema unless a caller changes it.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds the typed table inside BeginInit/EndInit. SchemaChanged is subscribed to both
        ''' Tables and Relations only afterwards, so adding the table in InitClass never reaches the
        ''' handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Restores an instance from runtime serialization. Passing false to the base constructor
        ''' leaves the XML-format schema and data for this constructor to rebuild. When the payload
        ''' is binary, the base has already restored the tables, so only the cached table field is
        ''' re-bound and the handlers are attached; InitVars(false) skips the columns, which the
        ''' table's own serialization constructor binds.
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
            ' The schema travels in the serialization payload as an XML string under the key
            ' XmlSchema.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            ' With an embedded schema, the schema is first loaded into a scratch DataSet. A typed
            ' LIST_UTVDataTable with the same name and settings, but no columns, is added to this
            ' DataSet. Merge then copies the scratch table's columns and constraints into it,
            ' matching by table name, because MissingSchemaAction.Add copies missing schema
            ' instead of dropping it. For example, a second table defined in the schema would be
            ' added here as a plain DataTable beside LIST_UTV.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("LIST_UTV")) Is Nothing) Then
                    MyBase.Tables.Add(New LIST_UTVDataTable(ds.Tables("LIST_UTV")))
                End If
                ' DataSet-level settings are copied before the merge. The typed table pinned only
                ' the settings that differed from the scratch DataSet, so it ends up with the same
                ' effective values as the source.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' The typed table's columns exist only after Merge, so InitVars must run after it
                ' to bind the column fields.
                Me.InitVars
            Else
                ' Without an embedded schema, the schema string is read straight into this DataSet
                ' rather than through a scratch copy.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded from the payload only now, after the schema steps above, because
            ' the rows need their columns to exist.
            Me.GetSerializationData(info, context)
            ' Handlers are attached last, so the tables added while rebuilding the schema do not
            ' reach SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Typed access to the table. It returns the cached field, which is Nothing if the table
        ''' was absent when InitVars last ran.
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
        ''' Stored per instance in _schemaSerializationMode. Clone copies it explicitly because the
        ''' cloned instance starts with its own default.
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
        ''' Shadows the base collection only to hide it from designer serialization. It returns the
        ''' same collection object, so changes made through either name affect the same tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer serialization in the same way as Tables; it returns the base
        ''' collection unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Rebuilds the typed schema from scratch when the base DataSet asks the derived class for
        ''' it. InitClass assigns tableLIST_UTV directly, so no InitVars call is needed here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base clone creates a new instance of this same type and copies the schema into it,
        ''' which can replace the table that the instance's constructor built. InitVars then points
        ''' the clone's cached field at the table it really holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As LIST_UTVCOMPLEX1 = CType(MyBase.Clone,LIST_UTVCOMPLEX1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False keeps the designer from persisting the Tables and Relations collections;
        ''' InitClass recreates them whenever an instance is constructed.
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
        ''' Reads an instance from XML on the XmlSerializer path. When the reader carries an inline
        ''' schema, the DataSet is Reset to empty and rebuilt the same way as in the serialization
        ''' constructor: scratch DataSet, empty typed table, Merge with MissingSchemaAction.Add,
        ''' then InitVars. Otherwise the XML is read into the existing typed structure, and InitVars
        ''' runs afterwards so the cached fields match whatever tables the read left in place.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As DataSet = New DataSet()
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
        
        ''' <summary>
        ''' Produces an XmlSchema object from this DataSet's current schema by writing it to a
        ''' memory stream and parsing it back. Rewinding to position 0 is required; otherwise the
        ''' reader would start at the end of what was just written and find nothing to parse.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Shortcut that re-binds both the table field and the table's column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Re-binds tableLIST_UTV by looking up the table named LIST_UTV. A table under that name
        ''' must be a LIST_UTVDataTable or the CType cast throws, and a missing table yields
        ''' Nothing. When initTable is True and a table is present, the table's column fields are
        ''' re-bound as well.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableLIST_UTV = CType(MyBase.Tables("LIST_UTV"),LIST_UTVDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLIST_UTV) Is Nothing) Then
                    Me.tableLIST_UTV.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the DataSet's name, prefix and namespace and creates the single typed table.
        ''' EnforceConstraints True makes the table's unique constraint on ID apply when rows are
        ''' added or edited.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "LIST_UTVCOMPLEX1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/LIST_UTVCOMPLEX1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            Me.tableLIST_UTV = New LIST_UTVDataTable()
            MyBase.Tables.Add(Me.tableLIST_UTV)
        End Sub
        
        ''' <summary>
        ''' False keeps the designer from persisting the LIST_UTV property; InitClass rebuilds the
        ''' table instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeLIST_UTV() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Runs for any change to Tables or Relations but acts only on Remove. For example, after
        ''' Tables.Remove("LIST_UTV"), InitVars finds no such table and sets tableLIST_UTV to
        ''' Nothing. Adding a replacement table does not re-bind the field until InitVars is called
        ''' by some other path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema hook named by XmlSchemaProvider. A throwaway instance supplies the full DataSet
        ''' schema, which is added to xs. The returned complex type is a sequence holding one
        ''' wildcard element in that DataSet's namespace, so XmlSerializer takes the actual content
        ''' model from the added schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As LIST_UTVCOMPLEX1 = New LIST_UTVCOMPLEX1()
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
        ''' Handler signature shared by the four typed row events raised by LIST_UTVDataTable.
        ''' </summary>
        Public Delegate Sub LIST_UTVRowChangeEventHandler(ByVal sender As Object, ByVal e As LIST_UTVRowChangeEvent)
        
        ''' <summary>
        ''' Typed table whose columns are created in InitClass and cached in fields. Implementing
        ''' IEnumerable over Rows lets For Each walk the rows directly on the table. Items come back
        ''' as Object, so callers use Item for typed access.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class LIST_UTVDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Each column field is created in InitClass and found again by column name in
            ''' InitVars; the row properties index cells through these objects.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnDOLGN As DataColumn
            
            Private columnFAM As DataColumn
            
            Private columnIM As DataColumn
            
            Private columnOT As DataColumn
            
            ''' <summary>
            ''' Holds the column whose name is DATE, not _DATE; InitVars looks it up by the name
            ''' DATE.
            ''' </summary>
            Private column_DATE As DataColumn
            
            Private columnAKT As DataColumn
            
            Private columnSS As DataColumn
            
            Private columnFAMP As DataColumn
            
            Private columnIMP As DataColumn
            
            Private columnOTP As DataColumn
            
            Private columnSTATUS As DataColumn
            
            Private columnDATE_STATUS As DataColumn
            
            ''' <summary>
            ''' Creates a complete table: the name is set first, then InitClass adds the columns and
            ''' the primary-key constraint inside BeginInit/EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LIST_UTV"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Creates a typed shell for an existing untyped table, copying its name, prefix and
            ''' capacity but none of its columns; the caller must supply the columns, as the DataSet
            ''' code does with Merge. Case sensitivity, locale and namespace are copied only when
            ''' they differ from the source DataSet's values, so values merely inherited from that
            ''' DataSet stay inherited. Locales are compared by their ToString names. table.DataSet
            ''' must not be Nothing, because each comparison reads it.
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
            ''' Runtime deserialization: the base constructor restores the columns, and InitVars
            ''' then binds the cached fields to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors return the cached fields and are Nothing until InitClass or
            ''' InitVars has run. The row properties and the Is...Null helpers all go through them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DOLGNColumn() As DataColumn
                Get
                    Return Me.columnDOLGN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FAMColumn() As DataColumn
                Get
                    Return Me.columnFAM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IMColumn() As DataColumn
                Get
                    Return Me.columnIM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OTColumn() As DataColumn
                Get
                    Return Me.columnOT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property _DATEColumn() As DataColumn
                Get
                    Return Me.column_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property AKTColumn() As DataColumn
                Get
                    Return Me.columnAKT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SSColumn() As DataColumn
                Get
                    Return Me.columnSS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FAMPColumn() As DataColumn
                Get
                    Return Me.columnFAMP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IMPColumn() As DataColumn
                Get
                    Return Me.columnIMP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OTPColumn() As DataColumn
                Get
                    Return Me.columnOTP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUSColumn() As DataColumn
                Get
                    Return Me.columnSTATUS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_STATUSColumn() As DataColumn
                Get
                    Return Me.columnDATE_STATUS
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count, which includes rows marked Deleted whose changes have not
            ''' yet been accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows. The cast holds because NewRowFromBuilder makes each row a
            ''' LIST_UTVRow, and an index outside 0 to Count - 1 throws from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LIST_UTVRow
                Get
                    Return CType(Me.Rows(index),LIST_UTVRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised from the On... overrides after the
            ''' base handlers have run.
            ''' </summary>
            Public Event LIST_UTVRowChanging As LIST_UTVRowChangeEventHandler
            
            Public Event LIST_UTVRowChanged As LIST_UTVRowChangeEventHandler
            
            Public Event LIST_UTVRowDeleting As LIST_UTVRowChangeEventHandler
            
            Public Event LIST_UTVRowDeleted As LIST_UTVRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built by NewLIST_UTVRow. The row must belong to this table and must not
            ''' already be in Rows, or the collection rejects it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddLIST_UTVRow(ByVal row As LIST_UTVRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. The values go into ItemArray by position,
            ''' so their order must match the column order set in InitClass: ID at index 0 through
            ''' DATE_STATUS at index 12. The Date, Boolean and Integer parameters cannot carry
            ''' DBNull, so a row that needs a null in those columns must be made with NewLIST_UTVRow
            ''' and the Set...Null methods. A duplicate ID violates Constraint1, and Rows.Add then
            ''' throws without adding the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddLIST_UTVRow(ByVal ID As Integer, ByVal DOLGN As String, ByVal FAM As String, ByVal IM As String, ByVal OT As String, ByVal _DATE As Date, ByVal AKT As Boolean, ByVal SS As String, ByVal FAMP As String, ByVal IMP As String, ByVal OTP As String, ByVal STATUS As Integer, ByVal DATE_STATUS As Date) As LIST_UTVRow
                Dim rowLIST_UTVRow As LIST_UTVRow = CType(Me.NewRow,LIST_UTVRow)
                Dim columnValuesArray() As Object = New Object() {ID, DOLGN, FAM, IM, OT, _DATE, AKT, SS, FAMP, IMP, OTP, STATUS, DATE_STATUS}
                rowLIST_UTVRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLIST_UTVRow)
                Return rowLIST_UTVRow
            End Function
            
            ''' <summary>
            ''' Looks up a row through the primary key that Constraint1 places on ID, and returns
            ''' Nothing when no row has that ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Integer) As LIST_UTVRow
                Return CType(Me.Rows.Find(New Object() {ID}),LIST_UTVRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base clone builds a new instance through CreateInstance and copies the schema
            ''' into it. InitVars then binds the clone's column fields to the columns it actually
            ''' holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As LIST_UTVDataTable = CType(MyBase.Clone,LIST_UTVDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base methods such as Clone create instances of this typed table rather than a
            ''' plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New LIST_UTVDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds each column field by column name; the column named DATE is bound to
            ''' column_DATE. A name that is absent yields Nothing, and any row property that uses
            ''' that field then fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnID = MyBase.Columns("ID")
                Me.columnDOLGN = MyBase.Columns("DOLGN")
                Me.columnFAM = MyBase.Columns("FAM")
                Me.columnIM = MyBase.Columns("IM")
                Me.columnOT = MyBase.Columns("OT")
                Me.column_DATE = MyBase.Columns("DATE")
                Me.columnAKT = MyBase.Columns("AKT")
                Me.columnSS = MyBase.Columns("SS")
                Me.columnFAMP = MyBase.Columns("FAMP")
                Me.columnIMP = MyBase.Columns("IMP")
                Me.columnOTP = MyBase.Columns("OTP")
                Me.columnSTATUS = MyBase.Columns("STATUS")
                Me.columnDATE_STATUS = MyBase.Columns("DATE_STATUS")
            End Sub
            
            ''' <summary>
            ''' Creates the thirteen columns in a fixed order, which sets the ordinals that
            ''' AddLIST_UTVRow relies on for ItemArray. It then adds the key constraint and the
            ''' length limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnID = New DataColumn("ID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnDOLGN = New DataColumn("DOLGN", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOLGN)
                Me.columnFAM = New DataColumn("FAM", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAM)
                Me.columnIM = New DataColumn("IM", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIM)
                Me.columnOT = New DataColumn("OT", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOT)
                Me.column_DATE = New DataColumn("DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                ' These extended properties only record the names used for the DATE column's
                ' members; nothing shown here reads them.
                Me.column_DATE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_DATE")
                Me.column_DATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_DATEColumn")
                Me.column_DATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_DATE")
                Me.column_DATE.ExtendedProperties.Add("Generator_UserColumnName", "DATE")
                MyBase.Columns.Add(Me.column_DATE)
                Me.columnAKT = New DataColumn("AKT", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAKT)
                Me.columnSS = New DataColumn("SS", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSS)
                Me.columnFAMP = New DataColumn("FAMP", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAMP)
                Me.columnIMP = New DataColumn("IMP", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIMP)
                Me.columnOTP = New DataColumn("OTP", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOTP)
                Me.columnSTATUS = New DataColumn("STATUS", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnDATE_STATUS = New DataColumn("DATE_STATUS", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_STATUS)
                ' The True argument makes Constraint1 the primary key on ID, which FindByID
                ' depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
                Me.columnID.AllowDBNull = false
                Me.columnID.Unique = true
                ' MaxLength is enforced when a value is set. For example, SS is limited to 14, so
                ' assigning a 15-character string throws ArgumentException, while exactly 14
                ' characters is accepted.
                Me.columnDOLGN.MaxLength = 50
                Me.columnFAM.MaxLength = 50
                Me.columnIM.MaxLength = 50
                Me.columnOT.MaxLength = 50
                Me.columnSS.MaxLength = 14
                Me.columnFAMP.MaxLength = 40
                Me.columnIMP.MaxLength = 40
                Me.columnOTP.MaxLength = 40
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema and default values; it joins the
            ''' table only when passed to AddLIST_UTVRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewLIST_UTVRow() As LIST_UTVRow
                Return CType(Me.NewRow,LIST_UTVRow)
            End Function
            
            ''' <summary>
            ''' Makes each row this table creates a LIST_UTVRow, which the casts in Item and in the
            ''' event overrides depend on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New LIST_UTVRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports LIST_UTVRow to the base table as the row type this table uses.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LIST_UTVRow)
            End Function
            
            ''' <summary>
            ''' The base handlers run first, then the typed LIST_UTVRowChanged event receives the
            ''' same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent LIST_UTVRowChanged(Me, New LIST_UTVRowChangeEvent(CType(e.Row,LIST_UTVRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Handlers of the Changing event run before the change is committed, and an exception
            ''' thrown from one of them cancels the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent LIST_UTVRowChanging(Me, New LIST_UTVRowChangeEvent(CType(e.Row,LIST_UTVRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Deleted and Deleting follow the same order: the base event first, the typed event
            ''' second.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent LIST_UTVRowDeleted(Me, New LIST_UTVRowChangeEvent(CType(e.Row,LIST_UTVRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent LIST_UTVRowDeleting(Me, New LIST_UTVRowChangeEvent(CType(e.Row,LIST_UTVRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out completely rather than marking it Deleted, so no
            ''' pending deletion remains for a later update. To keep one, call the row's Delete
            ''' instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveLIST_UTVRow(ByVal row As LIST_UTVRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema hook named by XmlSchemaProvider for the table type. It adds the DataSet
            ''' schema to xs and returns a type with two parts. First comes a sequence of zero or
            ''' more lax wildcard elements from the XML Schema namespace, holding the inline schema.
            ''' Then comes one lax element from the diffgram namespace, holding the data. The fixed
            ''' namespace and tableTypeName attributes tie the XML to this DataSet's namespace and
            ''' to this table type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As LIST_UTVCOMPLEX1 = New LIST_UTVCOMPLEX1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Setting MaxOccurs to Decimal.MaxValue lets the wildcard repeat without limit.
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
        ''' Typed row whose properties each read or write one cell through the column objects cached
        ''' by the owning table.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class LIST_UTVRow
            Inherits DataRow
            
            Private tableLIST_UTV As LIST_UTVDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The row keeps its table for the column lookups. Rows come from the table's
                ' NewRowFromBuilder, so the cast holds.
                Me.tableLIST_UTV = CType(Me.Table,LIST_UTVDataTable)
            End Sub
            
            ''' <summary>
            ''' ID has no DBNull guard because the column disallows nulls. A detached row whose ID
            ''' was never set still holds DBNull, so reading it throws a plain InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Integer
                Get
                    Return CType(Me(Me.tableLIST_UTV.IDColumn),Integer)
                End Get
                Set
                    Me(Me.tableLIST_UTV.IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading DBNull makes the CType conversion throw InvalidCastException, which is
            ''' rewrapped as a StrongTypingException naming the column; call IsDOLGNNull first to
            ''' avoid it. The setter rejects strings longer than 50 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DOLGN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.DOLGNColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DOLGN' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.DOLGNColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same guarded read as DOLGN; FAM is also limited to 50 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FAM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.FAMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FAM' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.FAMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property IM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.IMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'IM' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.IMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OT() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.OTColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OT' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.OTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Maps to the column named DATE. A null cell throws StrongTypingException, so check
            ''' Is_DATENull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property _DATE() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV._DATEColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV._DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AKT throws StrongTypingException on DBNull rather than returning False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property AKT() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.AKTColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AKT' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.AKTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same guarded read; SS is limited to 14 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.SSColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SS' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.SSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same guarded read; FAMP, IMP and OTP are each limited to 40 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FAMP() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.FAMPColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FAMP' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.FAMPColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property IMP() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.IMPColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'IMP' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.IMPColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OTP() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.OTPColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OTP' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.OTPColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' STATUS throws StrongTypingException on DBNull rather than returning 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.STATUSColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STATUS' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.STATUSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_STATUS() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableLIST_UTV.DATE_STATUSColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_STATUS' in table 'LIST_UTV' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLIST_UTV.DATE_STATUSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Is...Null checks let callers test a cell before the typed getter would throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDOLGNNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.DOLGNColumn)
            End Function
            
            ''' <summary>
            ''' Convert.DBNull is the same value as DBNull.Value. These setters are how the typed
            ''' properties' callers store a null, since the value-type setters cannot.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDOLGNNull()
                Me(Me.tableLIST_UTV.DOLGNColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFAMNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.FAMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFAMNull()
                Me(Me.tableLIST_UTV.FAMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIMNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.IMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIMNull()
                Me(Me.tableLIST_UTV.IMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOTNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.OTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOTNull()
                Me(Me.tableLIST_UTV.OTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function Is_DATENull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV._DATEColumn)
            End Function
            
            ''' <summary>
            ''' Needed for DATE because the _DATE setter takes a Date and cannot store DBNull.
            ''' </summary>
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
            Public Function IsSSNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.SSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSSNull()
                Me(Me.tableLIST_UTV.SSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFAMPNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.FAMPColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFAMPNull()
                Me(Me.tableLIST_UTV.FAMPColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIMPNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.IMPColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIMPNull()
                Me(Me.tableLIST_UTV.IMPColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOTPNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.OTPColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOTPNull()
                Me(Me.tableLIST_UTV.OTPColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUSNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.STATUSColumn)
            End Function
            
            ''' <summary>
            ''' Under Option Strict Off, STATUS = Nothing stores 0, not DBNull; SetSTATUSNull is
            ''' what actually clears the cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUSNull()
                Me(Me.tableLIST_UTV.STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_STATUSNull() As Boolean
                Return Me.IsNull(Me.tableLIST_UTV.DATE_STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_STATUSNull()
                Me(Me.tableLIST_UTV.DATE_STATUSColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        ''' <summary>
        ''' Event data for the typed row events: the affected row and the DataRowAction, both fixed
        ''' at construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class LIST_UTVRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As LIST_UTVRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As LIST_UTVRow, ByVal action As DataRowAction)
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
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
