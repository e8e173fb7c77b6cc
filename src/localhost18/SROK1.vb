' Defines a typed DataSet holding a single table "MO" with nine columns, plus a typed row class
' and typed row-change events. A new set builds its schema in InitClass; the serialization
' constructor and ReadXmlSerializable instead rebuild it from incoming schema and data. In every
' case the cached references (tableMO in the set, and one DataColumn field per column in
' MODataTable) must then be rebound by name through InitVars, because MO, every MORow accessor and
' the typed events read through those fields. The SchemaChanged handler reruns InitVars when a
' table or relation is removed. Rows are made as MORow through NewRowFromBuilder, and each row
' keeps a reference to its MODataTable.
Option Strict Off
Option Explicit On


Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost18
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("SROK1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class SROK1
        Inherits DataSet
        
        ''' <summary>
        ''' Cached "MO" table that the MO property returns. It is set by InitClass or InitVars and
        ''' must be refreshed whenever Tables is rebuilt, or MO would point at a table that is no
        ''' longer in the set.
        ''' </summary>
        Private tableMO As MODataTable
        
        ''' <summary>
        ''' Backing field for the overridden SchemaSerializationMode. It starts as IncludeSchema, so
        ''' the schema is written with the data unless a caller changes it.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds an empty set whose "MO" table comes from InitClass, inside BeginInit/EndInit. The
        ''' handlers are attached once the table exists, so that later removals from Tables or
        ''' Relations rebind tableMO through SchemaChanged.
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
        ''' Deserialization constructor. Passing False to the base stops it from building the schema
        ''' itself, because this constructor rebuilds the schema below according to how the data was
        ''' written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' Binary path: each table has already been restored through MODataTable's own
            ' serialization constructor, which binds its column fields. So InitVars(False)
            ' refreshes only tableMO, and the early Return skips the XML schema handling.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' XML path: the schema arrives as a string stored under the "XmlSchema" key.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema, the schema is first read into a scratch DataSet. Its "MO" table
            ' is replaced here by a MODataTable so that rows come back as MORow, and the set-level
            ' settings are copied across before merging.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("MO")) Is Nothing) Then
                    ' The copy constructor takes only table-level settings, not columns; the
                    ' columns come in through the Merge below.
                    MyBase.Tables.Add(New MODataTable(ds.Tables("MO")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add adds every column
                ' and table from the scratch set that is missing here. InitVars, whose default
                ' overload passes True, then binds tableMO and its column fields.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' With ExcludeSchema, the schema is read straight into this instance instead of
                ' through a scratch set.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the serialized row data into the schema now in place, so this step must follow
            ' the schema steps above.
            Me.GetSerializationData(info, context)
            ' Attached last, so that removing a table or relation during later use rebinds tableMO
            ' through SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached table. This is Nothing once "MO" is missing from Tables, for example
        ''' after it was removed, or when a deserialized schema did not contain it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property MO() As MODataTable
            Get
                Return Me.tableMO
            End Get
        End Property
        
        ''' <summary>
        ''' Stores the mode in its own field. Clone copies the mode explicitly, and InitClass sets
        ''' it back to IncludeSchema.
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
        ''' Shadowed with Hidden visibility so design-time serialization skips the collection. It
        ''' returns the base collection unchanged, and the same holds for Relations below.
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
        ''' Rebuilds the fixed schema through InitClass when the base class asks the derived set to
        ''' initialise itself. Unlike the public constructor, it does not attach the SchemaChanged
        ''' handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone produces an SROK1 with the same structure. Its cached tableMO and column
        ''' fields must be rebound to the copy's own objects through InitVars, and the private
        ''' serialization-mode field is copied over by hand.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As SROK1 = CType(MyBase.Clone,SROK1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False here and in ShouldSerializeRelations keeps design-time serialization
        ''' from persisting these collections; InitClass recreates the table instead.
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
        ''' Reads this set from XML. With IncludeSchema, Reset first clears the current tables,
        ''' relations and data; removing "MO" fires SchemaChanged, which leaves tableMO as Nothing
        ''' until the InitVars at the end. The incoming XML then goes through the same scratch-set
        ''' and Merge path as the deserialization constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("MO")) Is Nothing) Then
                    MyBase.Tables.Add(New MODataTable(ds.Tables("MO")))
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
                ' Without an embedded schema, the XML is read into the existing schema, and the
                ' references are rebound afterwards.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Writes this set's schema into memory, then parses it back as an XmlSchema object.
        ''' Position must be reset to 0 so that the reader starts at the beginning of what was just
        ''' written, not at its end.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Rebinds both tableMO and the column fields of the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Looks up "MO" by name and casts it. If "MO" is absent, the result is Nothing; if it
        ''' exists but is a plain DataTable, the CType throws InvalidCastException. With initTable
        ''' False, only the table reference is refreshed, which the binary deserialization path
        ''' relies on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableMO = CType(MyBase.Tables("MO"),MODataTable)
            If (initTable = true) Then
                If (Not (Me.tableMO) Is Nothing) Then
                    Me.tableMO.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Defines the fixed schema for the public constructor and InitializeDerivedDataSet.
        ''' Setting EnforceConstraints True means the unique constraint on ID is checked as rows are
        ''' added or changed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "SROK1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/SROK1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableMO = New MODataTable()
            MyBase.Tables.Add(Me.tableMO)
        End Sub
        
        ''' <summary>
        ''' Returns False so design-time serialization skips the MO property; its contents come from
        ''' InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeMO() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Only Remove triggers a rebind; Add and Refresh are ignored. For example, after
        ''' Tables.Remove("MO") the InitVars call sets tableMO to Nothing. Adding a MODataTable
        ''' named "MO" afterwards does not rebind it until InitVars runs again, for instance through
        ''' Clone or a read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Named by XmlSchemaProviderAttribute on the class, so XML serialization calls it to
        ''' describe this type. It builds a throwaway SROK1 and adds that set's full schema to xs.
        ''' It then returns a complex type whose sequence holds one xs:any limited to the set's
        ''' namespace, so the element content is described by the added schema rather than inline.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As SROK1 = New SROK1()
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
        ''' Handler signature for the typed events. It receives an MORowChangeEvent carrying the
        ''' MORow rather than the base DataRowChangeEventArgs.
        ''' </summary>
        Public Delegate Sub MORowChangeEventHandler(ByVal sender As Object, ByVal e As MORowChangeEvent)
        
        ''' <summary>
        ''' Typed table for "MO". It caches one DataColumn per column, creates MORow rows, re-raises
        ''' the base row events as typed events, and enumerates Rows so that For Each works over it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class MODataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Each column field is assigned by InitClass when the table is built, and by InitVars
            ''' after cloning or deserialization. MORow accessors read through these fields, so they
            ''' must refer to the columns currently in this table.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnNAIM As DataColumn
            
            Private columnM_NAMES As DataColumn
            
            Private columnNAME_NOZOLOG As DataColumn
            
            Private columnFAM As DataColumn
            
            Private columnIM As DataColumn
            
            Private columnOT As DataColumn
            
            Private columnSTATUS As DataColumn
            
            Private columnDATE_STATUS As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "MO"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Used when rebuilding from a scratch set. It copies the name, prefix and capacity.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ''' source's DataSet, so otherwise the table takes those values from the set it joins.
            ''' The source table must belong to a DataSet, because table.DataSet is read. No columns
            ''' are copied.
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
            ''' The base constructor restores the columns and rows; InitVars then binds the column
            ''' fields to them by name.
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
            Public ReadOnly Property NAIMColumn() As DataColumn
                Get
                    Return Me.columnNAIM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property M_NAMESColumn() As DataColumn
                Get
                    Return Me.columnM_NAMES
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NAME_NOZOLOGColumn() As DataColumn
                Get
                    Return Me.columnNAME_NOZOLOG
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
            ''' Counts every entry in Rows. This includes rows marked Deleted whose deletion has not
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
            ''' Casts the row at the given position to MORow; an index out of range throws from the
            ''' Rows indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As MORow
                Get
                    Return CType(Me.Rows(index),MORow)
                End Get
            End Property
            
            ''' <summary>
            ''' This event and the three below are raised from the On* overrides, and only when a
            ''' handler is attached.
            ''' </summary>
            Public Event MORowChanging As MORowChangeEventHandler
            
            Public Event MORowChanged As MORowChangeEventHandler
            
            Public Event MORowDeleting As MORowChangeEventHandler
            
            Public Event MORowDeleted As MORowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewMORow on this table; Rows.Add rejects a row that already
            ''' belongs to another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddMORow(ByVal row As MORow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The array order must match the column order set in InitClass (ID, NAIM, M_NAMES,
            ''' NAME_NOZOLOG, FAM, IM, OT, STATUS, DATE_STATUS). Nothing in the ID slot leaves the
            ''' auto-increment value in place: with the default seed 0 and step 1, the first row
            ''' gets ID 0 and the next gets 1. A string longer than its column's MaxLength makes the
            ''' assignment throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddMORow(ByVal NAIM As String, ByVal M_NAMES As String, ByVal NAME_NOZOLOG As String, ByVal FAM As String, ByVal IM As String, ByVal OT As String, ByVal STATUS As Integer, ByVal DATE_STATUS As Date) As MORow
                Dim rowMORow As MORow = CType(Me.NewRow,MORow)
                rowMORow.ItemArray = New Object() {Nothing, NAIM, M_NAMES, NAME_NOZOLOG, FAM, IM, OT, STATUS, DATE_STATUS}
                Me.Rows.Add(rowMORow)
                Return rowMORow
            End Function
            
            ''' <summary>
            ''' Works because InitClass makes ID the primary key. It returns Nothing when no row has
            ''' that ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Long) As MORow
                Return CType(Me.Rows.Find(New Object() {ID}),MORow)
            End Function
            
            ''' <summary>
            ''' Yields untyped DataRow objects, so callers cast each one to MORow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The copy is created through CreateInstance, but its column fields must still be
            ''' rebound by name to the columns the copy actually holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As MODataTable = CType(MyBase.Clone,MODataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Makes the base clone and copy operations produce a MODataTable instead of a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New MODataTable()
            End Function
            
            ''' <summary>
            ''' Binds by name. A missing column leaves its field as Nothing, and any MORow accessor
            ''' that uses that field then fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnID = MyBase.Columns("ID")
                Me.columnNAIM = MyBase.Columns("NAIM")
                Me.columnM_NAMES = MyBase.Columns("M_NAMES")
                Me.columnNAME_NOZOLOG = MyBase.Columns("NAME_NOZOLOG")
                Me.columnFAM = MyBase.Columns("FAM")
                Me.columnIM = MyBase.Columns("IM")
                Me.columnOT = MyBase.Columns("OT")
                Me.columnSTATUS = MyBase.Columns("STATUS")
                Me.columnDATE_STATUS = MyBase.Columns("DATE_STATUS")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls fixes the column positions that AddMORow's
            ''' ItemArray depends on. The UniqueConstraint's True argument makes ID the primary key
            ''' used by FindByID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnID = New DataColumn("ID", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnNAIM = New DataColumn("NAIM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAIM)
                Me.columnM_NAMES = New DataColumn("M_NAMES", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnM_NAMES)
                Me.columnNAME_NOZOLOG = New DataColumn("NAME_NOZOLOG", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_NOZOLOG)
                Me.columnFAM = New DataColumn("FAM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAM)
                Me.columnIM = New DataColumn("IM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIM)
                Me.columnOT = New DataColumn("OT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOT)
                Me.columnSTATUS = New DataColumn("STATUS", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnDATE_STATUS = New DataColumn("DATE_STATUS", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_STATUS)
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
                ' ID is generated, required and read-only, so setting MORow.ID on a row already in
                ' the table throws.
                Me.columnID.AutoIncrement = true
                Me.columnID.AllowDBNull = false
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' Limits on string length: for example, a 41-character NAIM is rejected, while
                ' M_NAMES accepts up to 100 characters.
                Me.columnNAIM.MaxLength = 40
                Me.columnM_NAMES.MaxLength = 100
                Me.columnNAME_NOZOLOG.MaxLength = 40
                Me.columnFAM.MaxLength = 40
                Me.columnIM.MaxLength = 40
                Me.columnOT.MaxLength = 40
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that holds default values; it is not part of the table until
            ''' AddMORow is called.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewMORow() As MORow
                Return CType(Me.NewRow,MORow)
            End Function
            
            ''' <summary>
            ''' The base NewRow builds rows through this method, so every row in the table is an
            ''' MORow; GetRowType reports the same type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New MORow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(MORow)
            End Function
            
            ''' <summary>
            ''' The base runs first, so plain RowChanged handlers are notified before the typed
            ''' event. Checking the event's backing field avoids building event arguments when no
            ''' typed handler is attached; the other three overrides follow the same pattern.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.MORowChangedEvent) Is Nothing) Then
                    RaiseEvent MORowChanged(Me, New MORowChangeEvent(CType(e.Row,MORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.MORowChangingEvent) Is Nothing) Then
                    RaiseEvent MORowChanging(Me, New MORowChangeEvent(CType(e.Row,MORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' When this event fires, the row is already in the Deleted state, so reading its typed
            ''' properties here throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.MORowDeletedEvent) Is Nothing) Then
                    RaiseEvent MORowDeleted(Me, New MORowChangeEvent(CType(e.Row,MORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.MORowDeletingEvent) Is Nothing) Then
                    RaiseEvent MORowDeleting(Me, New MORowChangeEvent(CType(e.Row,MORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no deleted
            ''' row remains to be sent back in an update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveMORow(ByVal row As MORow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table for XML serialization and adds the full set schema to xs. The
            ''' returned sequence allows any number of optional elements from the XML Schema
            ''' namespace (an inline schema), followed by one required diffgram element; both are
            ''' processed laxly. Two fixed attributes record the set's namespace and the type name
            ''' "MODataTable".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As SROK1 = New SROK1()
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
                attribute2.FixedValue = "MODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class MORow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed table captured once when the row is constructed. Every accessor reaches its
            ''' column through this table's column fields.
            ''' </summary>
            Private tableMO As MODataTable
            
            ''' <summary>
            ''' Only NewRowFromBuilder calls this constructor, so the row's Table is always a
            ''' MODataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableMO = CType(Me.Table,MODataTable)
            End Sub
            
            ''' <summary>
            ''' No Try/Catch is needed because ID does not allow DBNull. The setter throws on a row
            ''' already in the table, because the column is read-only.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Long
                Get
                    Return CType(Me(Me.tableMO.IDColumn),Long)
                End Get
                Set
                    Me(Me.tableMO.IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DBNull cannot be cast to String, so the InvalidCastException is rethrown as
            ''' StrongTypingException naming the column. Call IsNAIMNull first when the value may be
            ''' missing. The other column getters below follow the same pattern.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NAIM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableMO.NAIMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAIM' in table 'MO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableMO.NAIMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property M_NAMES() As String
                Get
                    Try 
                        Return CType(Me(Me.tableMO.M_NAMESColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'M_NAMES' in table 'MO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableMO.M_NAMESColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NAME_NOZOLOG() As String
                Get
                    Try 
                        Return CType(Me(Me.tableMO.NAME_NOZOLOGColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAME_NOZOLOG' in table 'MO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableMO.NAME_NOZOLOGColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FAM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableMO.FAMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FAM' in table 'MO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableMO.FAMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property IM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableMO.IMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'IM' in table 'MO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableMO.IMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OT() As String
                Get
                    Try 
                        Return CType(Me(Me.tableMO.OTColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OT' in table 'MO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableMO.OTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' STATUS is an Integer, so a stored DBNull cannot be returned as a value and reading
            ''' it throws; IsSTATUSNull is the check to use.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableMO.STATUSColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STATUS' in table 'MO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableMO.STATUSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same rule for the Date column: an empty DATE_STATUS is represented only by DBNull,
            ''' never by a sentinel date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_STATUS() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableMO.DATE_STATUSColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_STATUS' in table 'MO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableMO.DATE_STATUSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Check this before reading NAIM to avoid StrongTypingException. Storing DBNull
            ''' through SetNAIMNull is allowed, because InitClass disables nulls only for ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNAIMNull() As Boolean
                Return Me.IsNull(Me.tableMO.NAIMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNAIMNull()
                Me(Me.tableMO.NAIMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsM_NAMESNull() As Boolean
                Return Me.IsNull(Me.tableMO.M_NAMESColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetM_NAMESNull()
                Me(Me.tableMO.M_NAMESColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNAME_NOZOLOGNull() As Boolean
                Return Me.IsNull(Me.tableMO.NAME_NOZOLOGColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNAME_NOZOLOGNull()
                Me(Me.tableMO.NAME_NOZOLOGColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFAMNull() As Boolean
                Return Me.IsNull(Me.tableMO.FAMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFAMNull()
                Me(Me.tableMO.FAMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIMNull() As Boolean
                Return Me.IsNull(Me.tableMO.IMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIMNull()
                Me(Me.tableMO.IMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOTNull() As Boolean
                Return Me.IsNull(Me.tableMO.OTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOTNull()
                Me(Me.tableMO.OTColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For STATUS and DATE_STATUS, this pair is the only way to test for or store "no
            ''' value", since their properties return the value types Integer and Date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUSNull() As Boolean
                Return Me.IsNull(Me.tableMO.STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUSNull()
                Me(Me.tableMO.STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_STATUSNull() As Boolean
                Return Me.IsNull(Me.tableMO.DATE_STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_STATUSNull()
                Me(Me.tableMO.DATE_STATUSColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class MORowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Both fields are assigned once by the constructor and only read afterwards.
            ''' </summary>
            Private eventRow As MORow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As MORow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As MORow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Forwards the base DataRowAction, for example Add when AddMORow inserts a row, or
            ''' Delete when a row is deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
