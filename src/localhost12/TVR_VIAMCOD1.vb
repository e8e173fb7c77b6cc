' Holds a DataSet with one table, TLPU, made of six string columns. It also defines a strongly
' typed row class, an event-argument class and a delegate for the table's four typed row events. A
' new instance builds its schema through InitClass. Deserialization and XML reading instead
' rebuild the table from an incoming schema, then call InitVars so the cached table and column
' fields point at whatever objects the Tables and Columns collections now hold. Every typed
' accessor reads those cached fields, so any path that replaces tables or columns must be followed
' by InitVars. SchemaChanged does this when a table or relation is removed. The static schema
' providers describe the type to XML serialization by building a throwaway instance and exporting
' its schema.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost12
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Serializable(),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("TVR_VIAMCOD1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class TVR_VIAMCOD1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached reference to the TLPU table, which the TLPU property returns. It is set by
        ''' InitClass and re-read by name in InitVars, so it is Nothing whenever no table named TLPU
        ''' is present at that moment.
        ''' </summary>
        Private tableTLPU As TLPUDataTable
        
        ''' <summary>
        ''' Starts as IncludeSchema, and InitClass assigns the same value again. Clone copies this
        ''' field to the copy explicitly, because it is private state the base class does not carry
        ''' over.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Creates the TLPU table inside BeginInit/EndInit. The collection-changed handlers are
        ''' attached only after InitClass, so the table added during setup never reaches
        ''' SchemaChanged. From then on, removing a table or relation re-runs InitVars.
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
        ''' Deserialization constructor. The base is told not to build the schema, so this
        ''' constructor decides how the schema and data are restored, according to the format and
        ''' the schema mode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' For the binary format, only the dataset-level field is re-pointed. Passing false
            ' skips the table's own column refresh, and the handlers are attached before returning
            ' early.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema arrives as XML text stored under the "XmlSchema" key.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema, the schema is read into a scratch DataSet. A TLPU table found
            ' there is re-created through the copying TLPUDataTable constructor, which copies
            ' table settings but no columns. Merge with MissingSchemaAction.Add then brings in the
            ' columns and any other tables, and InitVars points the fields at the result.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("TLPU")) Is Nothing) Then
                    MyBase.Tables.Add(New TLPUDataTable(ds.Tables("TLPU")))
                End If
                ' These dataset-wide settings come from the scratch set, so the restored instance
                ' matches what was serialized rather than InitClass defaults.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Passing false for preserveChanges lets merged values from the scratch set
                ' overwrite those already present.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' With ExcludeSchema, the schema text is read straight into this instance instead
                ' of going through a scratch set.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only here, after the schema exists in either branch; loading rows
            ' before their columns would leave nothing to hold them.
            Me.GetSerializationData(info, context)
            ' Attached last, so the table additions made while restoring do not trigger
            ' SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property TLPU() As TLPUDataTable
            Get
                ' Returns the cached field rather than looking the table up, so it reflects the
                ' last InitClass or InitVars. After a table is added by other means it stays stale
                ' until InitVars runs.
                Return Me.tableTLPU
            End Get
        End Property
        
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
        ''' Rebuilds the dataset settings and the TLPU table through the same InitClass path the
        ''' default constructor uses.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone supplies a copy of this type. InitVars then re-points the copy's cached
        ''' table and column fields at the copy's own collections, so its typed accessors do not
        ''' reach into this instance's objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            Dim cln As TVR_VIAMCOD1 = CType(MyBase.Clone,TVR_VIAMCOD1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning false keeps the Tables collection out of designer-written code, since
        ''' InitClass recreates the table at construction.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning false keeps the Relations collection out of designer-written code, since
        ''' InitClass recreates the schema at construction.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reads this dataset from XML during XML serialization. With IncludeSchema it follows the
        ''' same scratch-set and Merge path as the deserialization constructor. Otherwise it reads
        ''' the XML into the existing schema and only refreshes the cached fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset clears the tables built by the constructor, so the TLPU table added next
                ' does not clash by name with the old one.
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' ReadXml on the scratch set takes both the inline schema and the data, and Merge
                ' below carries both into this instance.
                ds.ReadXml(reader)
                If (Not (ds.Tables("TLPU")) Is Nothing) Then
                    MyBase.Tables.Add(New TLPUDataTable(ds.Tables("TLPU")))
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
        ''' Exports the current schema as an XmlSchema object by writing it to memory and parsing it
        ''' back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' The stream is rewound after writing; without this the reader would start at the end
            ' and find no schema.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Full refresh: re-reads the table reference and also the table's column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Looks the table up by the name "TLPU". If it is absent, the field becomes Nothing and
        ''' the column refresh is skipped. If a plain DataTable with that name is present, the CType
        ''' throws InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableTLPU = CType(MyBase.Tables("TLPU"),TLPUDataTable)
            If (initTable = true) Then
                If (Not (Me.tableTLPU) Is Nothing) Then
                    Me.tableTLPU.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the dataset name, prefix, namespace and constraint enforcement, then creates and
        ''' registers the TLPU table. The table is added to the base collection, which is why the
        ''' constructor attaches its handlers afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "TVR_VIAMCOD1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/TVR_VIAMCOD1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableTLPU = New TLPUDataTable()
            MyBase.Tables.Add(Me.tableTLPU)
        End Sub
        
        ''' <summary>
        ''' Returning false keeps the TLPU property out of designer-written code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeTLPU() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reacts only to Remove actions. Add and Refresh are ignored, so code that adds a TLPU
        ''' table by hand must call InitVars itself before using the typed accessors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute on the class. It adds this dataset's full
        ''' schema to the set, then returns a type whose content is a single wildcard in the
        ''' dataset's namespace. The actual element layout is therefore described by the schema just
        ''' added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As TVR_VIAMCOD1 = New TVR_VIAMCOD1()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class TLPUDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields read by every typed row property. InitClass sets them for a new table,
            ''' and InitVars re-reads them by name when the columns came from a merge, clone or
            ''' deserialization.
            ''' </summary>
            Private columnMCOD As System.Data.DataColumn
            
            Private columnC_OGRN As System.Data.DataColumn
            
            Private columnM_NAMES As System.Data.DataColumn
            
            Private columnM_NAMEF As System.Data.DataColumn
            
            Private columnPCOD As System.Data.DataColumn
            
            Private columnTVRCOMPLEX As System.Data.DataColumn
            
            ''' <summary>
            ''' The name is set before InitClass so the six columns are created on a table already
            ''' called TLPU.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "TLPU"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings, not columns or rows. The columns arrive later
            ''' through Merge. Case sensitivity, locale and namespace are copied only when they
            ''' differ from the source table's DataSet, so otherwise this table keeps inheriting
            ''' them from the DataSet it joins. Locales are compared by their ToString names. The
            ''' source table must belong to a DataSet, because table.DataSet is read without a
            ''' check.
            ''' </summary>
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
            
            ''' <summary>
            ''' The base restores columns and rows from the serialized data, and InitVars then
            ''' caches the restored columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column, which is Nothing if InitVars ran while no column of that
            ''' name existed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MCODColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMCOD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_OGRNColumn() As System.Data.DataColumn
                Get
                    Return Me.columnC_OGRN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property M_NAMESColumn() As System.Data.DataColumn
                Get
                    Return Me.columnM_NAMES
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property M_NAMEFColumn() As System.Data.DataColumn
                Get
                    Return Me.columnM_NAMEF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PCODColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPCOD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TVRCOMPLEXColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTVRCOMPLEX
                End Get
            End Property
            
            ''' <summary>
            ''' Counts the Rows collection, which also holds rows marked Deleted until changes are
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
            ''' Zero-based index into Rows. An out-of-range index throws from the collection, and
            ''' the cast holds because NewRowFromBuilder makes every row a TLPURow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TLPURow
                Get
                    Return CType(Me.Rows(index),TLPURow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each of these four events is raised by the matching OnRow override below, after the
            ''' base DataTable has raised its own untyped event.
            ''' </summary>
            Public Event TLPURowChanging As TLPURowChangeEventHandler
            
            Public Event TLPURowChanged As TLPURowChangeEventHandler
            
            Public Event TLPURowDeleting As TLPURowChangeEventHandler
            
            Public Event TLPURowDeleted As TLPURowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from NewTLPURow on this table and must not already belong to a
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddTLPURow(ByVal row As TLPURow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The values are placed through ItemArray in the column order fixed by InitClass:
            ''' MCOD, C_OGRN, M_NAMES, M_NAMEF, PCOD, TVRCOMPLEX. A value longer than its column's
            ''' MaxLength is rejected; for example, a 15-character MCOD fails against the limit of
            ''' 14.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddTLPURow(ByVal MCOD As String, ByVal C_OGRN As String, ByVal M_NAMES As String, ByVal M_NAMEF As String, ByVal PCOD As String, ByVal TVRCOMPLEX As String) As TLPURow
                Dim rowTLPURow As TLPURow = CType(Me.NewRow,TLPURow)
                Dim columnValuesArray() As Object = New Object() {MCOD, C_OGRN, M_NAMES, M_NAMEF, PCOD, TVRCOMPLEX}
                rowTLPURow.ItemArray = columnValuesArray
                Me.Rows.Add(rowTLPURow)
                Return rowTLPURow
            End Function
            
            ''' <summary>
            ''' Enumerates the underlying Rows collection, so items come out as DataRow objects that
            ''' can be cast to TLPURow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' Clone copies the schema through CreateInstance. InitVars then re-points the copy's
            ''' column fields at its own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As TLPUDataTable = CType(MyBase.Clone,TLPUDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Makes the base DataTable produce this typed class whenever it needs a new instance
            ''' of the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New TLPUDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads each column by name. A missing column leaves its field Nothing, and the
            ''' matching row property then fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnMCOD = MyBase.Columns("MCOD")
                Me.columnC_OGRN = MyBase.Columns("C_OGRN")
                Me.columnM_NAMES = MyBase.Columns("M_NAMES")
                Me.columnM_NAMEF = MyBase.Columns("M_NAMEF")
                Me.columnPCOD = MyBase.Columns("PCOD")
                Me.columnTVRCOMPLEX = MyBase.Columns("TVRCOMPLEX")
            End Sub
            
            ''' <summary>
            ''' Creates six string columns mapped as XML elements, with no expressions, then applies
            ''' the length limits. Assigning a longer string to any of them throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnMCOD = New System.Data.DataColumn("MCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCOD)
                Me.columnC_OGRN = New System.Data.DataColumn("C_OGRN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_OGRN)
                Me.columnM_NAMES = New System.Data.DataColumn("M_NAMES", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnM_NAMES)
                Me.columnM_NAMEF = New System.Data.DataColumn("M_NAMEF", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnM_NAMEF)
                Me.columnPCOD = New System.Data.DataColumn("PCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPCOD)
                Me.columnTVRCOMPLEX = New System.Data.DataColumn("TVRCOMPLEX", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTVRCOMPLEX)
                Me.columnMCOD.MaxLength = 14
                Me.columnC_OGRN.MaxLength = 30
                Me.columnM_NAMES.MaxLength = 100
                Me.columnM_NAMEF.MaxLength = 300
                Me.columnPCOD.MaxLength = 44
                ' Read-only, so assigning TVRCOMPLEX on a row that is in the table, through its
                ' setter or SetTVRCOMPLEXNull, is refused with ReadOnlyException.
                Me.columnTVRCOMPLEX.ReadOnly = true
                Me.columnTVRCOMPLEX.MaxLength = 142
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It joins the table only when passed
            ''' to AddTLPURow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewTLPURow() As TLPURow
                Return CType(Me.NewRow,TLPURow)
            End Function
            
            ''' <summary>
            ''' Every row this table builds is created here as a TLPURow, and the casts in Item,
            ''' NewTLPURow and the event overrides rely on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New TLPURow(builder)
            End Function
            
            ''' <summary>
            ''' Reports TLPURow as the row type, consistent with NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(TLPURow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first. The typed event is raised only when a handler is
            ''' attached, which is checked through the hidden backing field Visual Basic creates for
            ''' the event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.TLPURowChangedEvent) Is Nothing) Then
                    RaiseEvent TLPURowChanged(Me, New TLPURowChangeEvent(CType(e.Row,TLPURow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, for the change that is about to happen.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.TLPURowChangingEvent) Is Nothing) Then
                    RaiseEvent TLPURowChanging(Me, New TLPURowChangeEvent(CType(e.Row,TLPURow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, raised after a row has been deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.TLPURowDeletedEvent) Is Nothing) Then
                    RaiseEvent TLPURowDeleted(Me, New TLPURowChangeEvent(CType(e.Row,TLPURow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, raised before a row is deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.TLPURowDeletingEvent) Is Nothing) Then
                    RaiseEvent TLPURowDeleting(Me, New TLPURowChangeEvent(CType(e.Row,TLPURow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once, rather than marking it Deleted
            ''' the way row.Delete does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveTLPURow(ByVal row As TLPURow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProvider attribute on the table class. It adds the whole
            ''' dataset schema to the set. The returned type allows any number of elements from the
            ''' XML Schema namespace (MaxOccurs Decimal.MaxValue means unbounded), followed by at
            ''' least one diffgram element, both validated laxly. Two fixed attributes carry the
            ''' dataset namespace and the table type name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As TVR_VIAMCOD1 = New TVR_VIAMCOD1()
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
                attribute2.FixedValue = "TLPUDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class TLPURow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' The owning typed table, captured once so each property can reach its column through
            ''' the cached fields.
            ''' </summary>
            Private tableTLPU As TLPUDataTable
            
            ''' <summary>
            ''' The builder attaches the row to its table before this line runs, and the cast
            ''' succeeds because only TLPUDataTable creates TLPURow instances.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableTLPU = CType(Me.Table,TLPUDataTable)
            End Sub
            
            ''' <summary>
            ''' DBNull cannot be cast to String, so reading a null MCOD turns the
            ''' InvalidCastException into a StrongTypingException. Call IsMCODNull first. Values
            ''' over 14 characters are refused on assignment.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableTLPU.MCODColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MCOD' in table 'TLPU' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableTLPU.MCODColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Throws StrongTypingException when the stored value is DBNull, so check IsC_OGRNNull
            ''' first. The column accepts at most 30 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property C_OGRN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableTLPU.C_OGRNColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'C_OGRN' in table 'TLPU' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableTLPU.C_OGRNColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Throws StrongTypingException when the stored value is DBNull, so check IsM_NAMESNull
            ''' first. The column accepts at most 100 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property M_NAMES() As String
                Get
                    Try 
                        Return CType(Me(Me.tableTLPU.M_NAMESColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'M_NAMES' in table 'TLPU' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableTLPU.M_NAMESColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Throws StrongTypingException when the stored value is DBNull, so check IsM_NAMEFNull
            ''' first. The column accepts at most 300 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property M_NAMEF() As String
                Get
                    Try 
                        Return CType(Me(Me.tableTLPU.M_NAMEFColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'M_NAMEF' in table 'TLPU' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableTLPU.M_NAMEFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Throws StrongTypingException when the stored value is DBNull, so check IsPCODNull
            ''' first. The column accepts at most 44 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableTLPU.PCODColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PCOD' in table 'TLPU' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableTLPU.PCODColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading throws StrongTypingException on DBNull. The setter writes to a read-only
            ''' column of at most 142 characters, so it fails on rows already in the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property TVRCOMPLEX() As String
                Get
                    Try 
                        Return CType(Me(Me.tableTLPU.TVRCOMPLEXColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TVRCOMPLEX' in table 'TLPU' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableTLPU.TVRCOMPLEXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Test this before reading MCOD, because the getter throws on DBNull instead of
            ''' returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMCODNull() As Boolean
                Return Me.IsNull(Me.tableTLPU.MCODColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull.Value, after which reading the MCOD property throws until a string is
            ''' assigned again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMCODNull()
                Me(Me.tableTLPU.MCODColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsC_OGRNNull() As Boolean
                Return Me.IsNull(Me.tableTLPU.C_OGRNColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetC_OGRNNull()
                Me(Me.tableTLPU.C_OGRNColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsM_NAMESNull() As Boolean
                Return Me.IsNull(Me.tableTLPU.M_NAMESColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetM_NAMESNull()
                Me(Me.tableTLPU.M_NAMESColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsM_NAMEFNull() As Boolean
                Return Me.IsNull(Me.tableTLPU.M_NAMEFColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetM_NAMEFNull()
                Me(Me.tableTLPU.M_NAMEFColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPCODNull() As Boolean
                Return Me.IsNull(Me.tableTLPU.PCODColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPCODNull()
                Me(Me.tableTLPU.PCODColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsTVRCOMPLEXNull() As Boolean
                Return Me.IsNull(Me.tableTLPU.TVRCOMPLEXColumn)
            End Function
            
            ''' <summary>
            ''' TVRCOMPLEX is read-only, so this call is refused on a row already in the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetTVRCOMPLEXNull()
                Me(Me.tableTLPU.TVRCOMPLEXColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class TLPURowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' The row the event concerns, passed in by the table's OnRow overrides.
            ''' </summary>
            Private eventRow As TLPURow
            
            ''' <summary>
            ''' What happened to the row, taken unchanged from the base DataTable event arguments.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As TLPURow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As TLPURow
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
        
        ''' <summary>
        ''' Signature shared by the table's four typed row events.
        ''' </summary>
        Public Delegate Sub TLPURowChangeEventHandler(ByVal sender As Object, ByVal e As TLPURowChangeEvent)
        
    End Class
End Namespace
