' Holds a strongly typed ADO.NET DataSet, recept_mo1, with one table, APT_RP_L, of thirty columns,
' plus a typed row class and a row event argument class, so callers use typed properties instead
' of column names and casts. The DataSet caches its table in a field, the table caches its thirty
' DataColumn objects in fields, and each row caches its table. An InitVars method refreshes each
' cache after construction, cloning, deserialization, XML reading or table removal, and every
' typed accessor depends on that refresh having run. Both the binary/XML deserialization
' constructor and ReadXmlSerializable follow the same steps: load the stored content into a
' scratch DataSet, wrap its APT_RP_L table in the typed table class, copy DataSet settings, then
' Merge so the columns and data arrive in the typed objects.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost21
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("recept_mo1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class recept_mo1
        Inherits DataSet
        
        ''' <summary>
        ''' Cached reference to the table named APT_RP_L in Tables, returned by the APT_RP_L
        ''' property. InitClass assigns it and InitVars re-reads it by name. It becomes Nothing when
        ''' that table is removed or when a load brings no such table, so callers of the property
        ''' must allow for Nothing after a deserialization or XML read.
        ''' </summary>
        Private tableAPT_RP_L As APT_RP_LDataTable
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode property. It starts as
        ''' IncludeSchema, so serialized output carries the schema unless a caller changes it. The
        ''' field is private to this class, so Clone must copy it to the new instance by hand.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds an empty DataSet holding the APT_RP_L table and its columns. BeginInit and
        ''' EndInit bracket InitClass so the schema is set up as one initialization step. The
        ''' SchemaChanged handler is attached only after InitClass has added the table, so only
        ''' later changes to the Tables and Relations collections reach it.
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
        ''' Deserialization constructor. Passing false to the base constructor keeps the base from
        ''' building the schema from the XML form itself, because the code below does that from the
        ''' stored data. Two formats arrive here: binary, where the base has already restored the
        ''' tables, and XML, where the schema arrives as a string under the "XmlSchema" entry of
        ''' info.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' Binary form: the tables already exist, so InitVars(false) only re-reads the cached
            ' table field. Column fields are not rebound here because each typed table's own
            ' deserialization constructor binds them. The handlers are attached and the method
            ' returns, skipping the XML path below.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' XML form: the stored schema text is needed on both branches below, either to load a
            ' scratch DataSet or to be read straight into this one.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema the stored schema decides the shape. It is loaded into a scratch
            ' DataSet, its APT_RP_L table is wrapped in a new typed table that copies only
            ' table-level settings, and Merge with MissingSchemaAction.Add then brings the
            ' columns, constraints and any other tables from the scratch copy into this DataSet.
            ' InitVars runs only after Merge, when the columns exist, so the column fields bind to
            ' real columns instead of Nothing.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' A stored schema without an APT_RP_L table is tolerated: nothing is added here,
                ' Merge adds whatever tables the schema does have, and InitVars leaves the table
                ' field as Nothing.
                If (Not (ds.Tables("APT_RP_L")) Is Nothing) Then
                    MyBase.Tables.Add(New APT_RP_LDataTable(ds.Tables("APT_RP_L")))
                End If
                ' InitClass never runs on this path, so these DataSet-level settings come only
                ' from the stored schema. They are copied before Merge so this DataSet already
                ' matches the stored name, namespace, locale, case rule and constraint setting
                ' when the tables arrive.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the row data held in info into the tables that now exist, so it must follow
            ' the schema setup on either branch; rows for columns that were never created would
            ' have nowhere to go.
            Me.GetSerializationData(info, context)
            ' Attached last so the table additions and Merge above run without it; from here on,
            ' removing a table or relation re-runs InitVars.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field rather than looking the name up in Tables, so the result is
        ''' only as current as the last InitVars call. It is Nothing when the DataSet holds no table
        ''' named APT_RP_L.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property APT_RP_L() As APT_RP_LDataTable
            Get
                Return Me.tableAPT_RP_L
            End Get
        End Property
        
        ''' <summary>
        ''' Overridden so the mode lives in _schemaSerializationMode. Setting ExcludeSchema makes
        ''' serialized output leave out the schema, and the deserialization constructor and
        ''' ReadXmlSerializable then take their ExcludeSchema branches on the receiving side.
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
        ''' Shadowed only to mark the collection hidden from designer serialization; it returns the
        ''' base collection unchanged, so adding or removing tables through it still raises the
        ''' events that SchemaChanged listens to.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Tables: hidden from designer serialization, returning the base relation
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
        ''' Override the base DataSet calls when it needs the typed schema built on an instance it
        ''' is creating. It runs the same InitClass step as the public constructor, but unlike that
        ''' constructor it attaches no SchemaChanged handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone creates a new instance of this same type and copies the schema without
        ''' rows. InitVars then re-reads the copy's table field and, through the table, its column
        ''' fields from the copy's own collections. The serialization mode is copied afterwards
        ''' because it sits in a private field the base does not copy.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As recept_mo1 = CType(MyBase.Clone,recept_mo1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False keeps designer code serialization from writing out the Tables
        ''' collection; the table and its columns are defined in InitClass instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps designer code serialization from writing out the Relations
        ''' collection; InitClass defines no relations.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reads this DataSet from XML when it passes through XmlSerializer. Reset first discards
        ''' the current tables, relations and data so the incoming content replaces rather than
        ''' joins them. With IncludeSchema, ReadXml loads schema and data together into a scratch
        ''' DataSet, so unlike the deserialization constructor the Merge below brings rows as well
        ''' as columns. Otherwise ReadXml reads straight into this DataSet and InitVars rebinds the
        ''' fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ds.ReadXml(reader)
                ' The typed wrapper starts without columns; Merge fills in its columns and rows
                ' from the scratch table of the same name.
                If (Not (ds.Tables("APT_RP_L")) Is Nothing) Then
                    MyBase.Tables.Add(New APT_RP_LDataTable(ds.Tables("APT_RP_L")))
                End If
                ' Copied before Merge so the DataSet-level settings come from the incoming XML
                ' rather than from InitClass, which Reset has undone.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' ExcludeSchema branch: the incoming content is read into this DataSet, and
                ' InitVars then rebinds the table and column fields to whatever tables are
                ' present.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces the current schema as an XmlSchema object. WriteXmlSchema writes the XSD into a
        ''' MemoryStream; with Nothing as the encoding the writer uses UTF-8. The stream is rewound
        ''' to position 0, since otherwise the reader would start at the end and find no content,
        ''' and XmlSchema.Read parses it back. With no validation callback, schema errors surface as
        ''' exceptions. Both static schema provider methods add its result to their schema set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Shorthand that rebinds the table field and cascades into the table's column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Looks the table up by name. If no table is named APT_RP_L the field becomes Nothing and
        ''' the cascade is skipped. If a table of that name exists but is not an APT_RP_LDataTable,
        ''' the CType cast throws InvalidCastException. initTable is False only where the table's
        ''' columns are already bound, as in the binary deserialization path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableAPT_RP_L = CType(MyBase.Tables("APT_RP_L"),APT_RP_LDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAPT_RP_L) Is Nothing) Then
                    Me.tableAPT_RP_L.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Defines the DataSet identity and creates the single table. The table's own constructor
        ''' builds its thirty columns, so after this call both the table field and all column fields
        ''' are set without a separate InitVars call. EnforceConstraints is set to True, so
        ''' constraint violations raise exceptions when rows change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "recept_mo1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/recept_mo1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            Me.tableAPT_RP_L = New APT_RP_LDataTable()
            MyBase.Tables.Add(Me.tableAPT_RP_L)
        End Sub
        
        ''' <summary>
        ''' Found by name by the design-time property conventions; returning False keeps the
        ''' APT_RP_L table property out of designer output.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeAPT_RP_L() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reacts only to removals. For example, Tables.Remove("APT_RP_L") leads here with Action
        ''' Remove, InitVars finds no such table, and the APT_RP_L property returns Nothing instead
        ''' of the detached table. Additions are not handled, so code that adds a table must call
        ''' InitVars itself, as the deserialization constructor and ReadXmlSerializable do.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider named by the XmlSchemaProviderAttribute on recept_mo1, called when XML
        ''' serialization needs to describe this type. It builds a throwaway recept_mo1, adds its
        ''' full schema to xs, and returns a complex type whose content is a sequence with one
        ''' xs:any element limited to the DataSet's namespace. The detailed structure therefore
        ''' lives in the added schema, and the returned type only points into that namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As recept_mo1 = New recept_mo1()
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
        ''' Handler signature shared by the four typed row events of APT_RP_LDataTable; the event
        ''' argument carries the typed row and the DataRowAction.
        ''' </summary>
        Public Delegate Sub APT_RP_LRowChangeEventHandler(ByVal sender As Object, ByVal e As APT_RP_LRowChangeEvent)
        
        ''' <summary>
        ''' Typed table with thirty columns: eighteen String, four Date, seven Decimal and one
        ''' Integer. Each column is cached in a field for the typed row properties, the rows can be
        ''' enumerated, and the base row events are raised again with typed arguments. Its
        ''' GetTypedTableSchema method is the schema provider named in the attribute.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class APT_RP_LDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' One field per column, assigned in InitClass when the table is built and re-read by
            ''' name in InitVars after cloning or loading. The typed row properties and the Is/Set
            ''' null methods index rows through these fields, so if a load leaves one as Nothing
            ''' because the column is absent, those accessors fail.
            ''' </summary>
            Private columnSS As DataColumn
            
            Private columnN_MZSR As DataColumn
            
            Private columnFAM As DataColumn
            
            Private columnIM As DataColumn
            
            Private columnOT As DataColumn
            
            Private columnW As DataColumn
            
            Private columnDR As DataColumn
            
            Private columnSERIA_DOC As DataColumn
            
            Private columnN_DOC As DataColumn
            
            Private columnMO As DataColumn
            
            Private columnMCOD As DataColumn
            
            Private columnC_OGRN As DataColumn
            
            Private columnPCOD As DataColumn
            
            Private columnDS As DataColumn
            
            Private columnSN_LR As DataColumn
            
            Private columnDATE_VR As DataColumn
            
            Private columnC_FINL As DataColumn
            
            Private columnPR_LR As DataColumn
            
            Private columnA_COD As DataColumn
            
            Private columnNOMK_LS As DataColumn
            
            Private columnKO_ALL As DataColumn
            
            Private columnDOZ_ME As DataColumn
            
            Private columnC_PFS As DataColumn
            
            Private columnDATE_OBR As DataColumn
            
            Private columnDATE_OTP As DataColumn
            
            Private columnSL_ALL As DataColumn
            
            Private columnD_TYPE As DataColumn
            
            Private columnSTATUS As DataColumn
            
            Private columnNAME_MED As DataColumn
            
            Private columnFIO As DataColumn
            
            ''' <summary>
            ''' Public constructor used by InitClass of the DataSet and by CreateInstance; it names
            ''' the table before InitClass adds the columns, inside BeginInit and EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "APT_RP_L"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wrapper used while deserializing or reading XML. It copies only table-level settings
            ''' from a schema-only source table, never its columns; Merge adds those afterwards.
            ''' Case sensitivity, locale and namespace are copied only when the source differs from
            ''' its own DataSet, so otherwise the new table keeps inheriting them from the DataSet
            ''' it joins. The source table must belong to a DataSet, because table.DataSet is read
            ''' unguarded.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two different CultureInfo
                ' objects for the same culture count as equal and nothing is copied.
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
            ''' Binary deserialization constructor: the base restores columns and rows, and InitVars
            ''' then binds the column fields to them by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The thirty column accessors below each return the cached field. They serve as column
            ''' arguments for row indexing, expressions, sorting or binding without repeating the
            ''' column name as a string, and they return Nothing only if InitVars ran on a table
            ''' lacking that column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SSColumn() As DataColumn
                Get
                    Return Me.columnSS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_MZSRColumn() As DataColumn
                Get
                    Return Me.columnN_MZSR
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
            Public ReadOnly Property WColumn() As DataColumn
                Get
                    Return Me.columnW
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DRColumn() As DataColumn
                Get
                    Return Me.columnDR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SERIA_DOCColumn() As DataColumn
                Get
                    Return Me.columnSERIA_DOC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_DOCColumn() As DataColumn
                Get
                    Return Me.columnN_DOC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MOColumn() As DataColumn
                Get
                    Return Me.columnMO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MCODColumn() As DataColumn
                Get
                    Return Me.columnMCOD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_OGRNColumn() As DataColumn
                Get
                    Return Me.columnC_OGRN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PCODColumn() As DataColumn
                Get
                    Return Me.columnPCOD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DSColumn() As DataColumn
                Get
                    Return Me.columnDS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SN_LRColumn() As DataColumn
                Get
                    Return Me.columnSN_LR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_VRColumn() As DataColumn
                Get
                    Return Me.columnDATE_VR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_FINLColumn() As DataColumn
                Get
                    Return Me.columnC_FINL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PR_LRColumn() As DataColumn
                Get
                    Return Me.columnPR_LR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property A_CODColumn() As DataColumn
                Get
                    Return Me.columnA_COD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NOMK_LSColumn() As DataColumn
                Get
                    Return Me.columnNOMK_LS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KO_ALLColumn() As DataColumn
                Get
                    Return Me.columnKO_ALL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DOZ_MEColumn() As DataColumn
                Get
                    Return Me.columnDOZ_ME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_PFSColumn() As DataColumn
                Get
                    Return Me.columnC_PFS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_OBRColumn() As DataColumn
                Get
                    Return Me.columnDATE_OBR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_OTPColumn() As DataColumn
                Get
                    Return Me.columnDATE_OTP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SL_ALLColumn() As DataColumn
                Get
                    Return Me.columnSL_ALL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property D_TYPEColumn() As DataColumn
                Get
                    Return Me.columnD_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUSColumn() As DataColumn
                Get
                    Return Me.columnSTATUS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NAME_MEDColumn() As DataColumn
                Get
                    Return Me.columnNAME_MED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FIOColumn() As DataColumn
                Get
                    Return Me.columnFIO
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count. It is hidden from the property browser because it says nothing
            ''' about the schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property, so table(i) returns the typed row at position i. Valid indexes run
            ''' from 0 to Count - 1; anything else makes the Rows collection throw. The cast cannot
            ''' fail because NewRowFromBuilder makes every row in this table an APT_RP_LRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As APT_RP_LRow
                Get
                    Return CType(Me.Rows(index),APT_RP_LRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events; the On... overrides below raise each
            ''' one after the base event, and only when a handler is attached.
            ''' </summary>
            Public Event APT_RP_LRowChanging As APT_RP_LRowChangeEventHandler
            
            Public Event APT_RP_LRowChanged As APT_RP_LRowChangeEventHandler
            
            Public Event APT_RP_LRowDeleting As APT_RP_LRowChangeEventHandler
            
            Public Event APT_RP_LRowDeleted As APT_RP_LRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built by NewAPT_RP_LRow on this same table. A row from another table, or
            ''' one already added, makes Rows.Add throw, and a row with a value over a column's
            ''' MaxLength is rejected before it gets this far.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddAPT_RP_LRow(ByVal row As APT_RP_LRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The thirty parameters are positional and
            ''' follow the order in which InitClass adds the columns. The Date, Decimal and Integer
            ''' parameters cannot carry DBNull, so a column that should stay null needs its SetXNull
            ''' method after the call, or the NewAPT_RP_LRow route instead. If a value breaks a
            ''' rule, for example W given as a two-character string against MaxLength 1, the
            ''' ItemArray assignment throws and the row is never added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddAPT_RP_LRow(ByVal SS As String, ByVal N_MZSR As String, ByVal FAM As String, ByVal IM As String, ByVal OT As String, ByVal W As String, ByVal DR As Date, ByVal SERIA_DOC As String, ByVal N_DOC As String, ByVal MO As String, ByVal MCOD As String, ByVal C_OGRN As String, ByVal PCOD As String, ByVal DS As String, ByVal SN_LR As String, ByVal DATE_VR As Date, ByVal C_FINL As Decimal, ByVal PR_LR As Decimal, ByVal A_COD As String, ByVal NOMK_LS As Decimal, ByVal KO_ALL As Decimal, ByVal DOZ_ME As Decimal, ByVal C_PFS As Decimal, ByVal DATE_OBR As Date, ByVal DATE_OTP As Date, ByVal SL_ALL As Decimal, ByVal D_TYPE As String, ByVal STATUS As Integer, ByVal NAME_MED As String, ByVal FIO As String) As APT_RP_LRow
                Dim rowAPT_RP_LRow As APT_RP_LRow = CType(Me.NewRow,APT_RP_LRow)
                ' ItemArray assigns element i to column i, so this array and the column order in
                ' InitClass must change together. Swapping two entries would either store values
                ' in the wrong columns or fail the type conversion, for example a String landing
                ' in a Decimal column.
                Dim columnValuesArray() As Object = New Object() {SS, N_MZSR, FAM, IM, OT, W, DR, SERIA_DOC, N_DOC, MO, MCOD, C_OGRN, PCOD, DS, SN_LR, DATE_VR, C_FINL, PR_LR, A_COD, NOMK_LS, KO_ALL, DOZ_ME, C_PFS, DATE_OBR, DATE_OTP, SL_ALL, D_TYPE, STATUS, NAME_MED, FIO}
                rowAPT_RP_LRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowAPT_RP_LRow)
                Return rowAPT_RP_LRow
            End Function
            
            ''' <summary>
            ''' Enumerates the Rows collection; every element is an APT_RP_LRow, so a For Each loop
            ''' can declare its variable with that type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone makes the new table through CreateInstance and copies the schema
            ''' without rows. InitVars then points the copy's column fields at the copy's own
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As APT_RP_LDataTable = CType(MyBase.Clone,APT_RP_LDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone make an instance of this typed class rather than
            ''' a plain DataTable; the new table already has all thirty columns from its
            ''' constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New APT_RP_LDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads every column field by name from the Columns collection. A name not found
            ''' leaves its field as Nothing. Called after Clone, binary deserialization, and by the
            ''' DataSet's InitVars when initTable is True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnSS = MyBase.Columns("SS")
                Me.columnN_MZSR = MyBase.Columns("N_MZSR")
                Me.columnFAM = MyBase.Columns("FAM")
                Me.columnIM = MyBase.Columns("IM")
                Me.columnOT = MyBase.Columns("OT")
                Me.columnW = MyBase.Columns("W")
                Me.columnDR = MyBase.Columns("DR")
                Me.columnSERIA_DOC = MyBase.Columns("SERIA_DOC")
                Me.columnN_DOC = MyBase.Columns("N_DOC")
                Me.columnMO = MyBase.Columns("MO")
                Me.columnMCOD = MyBase.Columns("MCOD")
                Me.columnC_OGRN = MyBase.Columns("C_OGRN")
                Me.columnPCOD = MyBase.Columns("PCOD")
                Me.columnDS = MyBase.Columns("DS")
                Me.columnSN_LR = MyBase.Columns("SN_LR")
                Me.columnDATE_VR = MyBase.Columns("DATE_VR")
                Me.columnC_FINL = MyBase.Columns("C_FINL")
                Me.columnPR_LR = MyBase.Columns("PR_LR")
                Me.columnA_COD = MyBase.Columns("A_COD")
                Me.columnNOMK_LS = MyBase.Columns("NOMK_LS")
                Me.columnKO_ALL = MyBase.Columns("KO_ALL")
                Me.columnDOZ_ME = MyBase.Columns("DOZ_ME")
                Me.columnC_PFS = MyBase.Columns("C_PFS")
                Me.columnDATE_OBR = MyBase.Columns("DATE_OBR")
                Me.columnDATE_OTP = MyBase.Columns("DATE_OTP")
                Me.columnSL_ALL = MyBase.Columns("SL_ALL")
                Me.columnD_TYPE = MyBase.Columns("D_TYPE")
                Me.columnSTATUS = MyBase.Columns("STATUS")
                Me.columnNAME_MED = MyBase.Columns("NAME_MED")
                Me.columnFIO = MyBase.Columns("FIO")
            End Sub
            
            ''' <summary>
            ''' Creates the thirty columns in a fixed order that AddAPT_RP_LRow depends on. None has
            ''' an expression, so each is an ordinary stored column. MappingType.Element makes each
            ''' one appear as a child element in XML output. No default values are set, so a new row
            ''' starts with DBNull in every column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnSS = New DataColumn("SS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSS)
                Me.columnN_MZSR = New DataColumn("N_MZSR", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_MZSR)
                Me.columnFAM = New DataColumn("FAM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAM)
                Me.columnIM = New DataColumn("IM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIM)
                Me.columnOT = New DataColumn("OT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOT)
                Me.columnW = New DataColumn("W", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnW)
                Me.columnDR = New DataColumn("DR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDR)
                Me.columnSERIA_DOC = New DataColumn("SERIA_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIA_DOC)
                Me.columnN_DOC = New DataColumn("N_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_DOC)
                Me.columnMO = New DataColumn("MO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMO)
                Me.columnMCOD = New DataColumn("MCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCOD)
                Me.columnC_OGRN = New DataColumn("C_OGRN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_OGRN)
                Me.columnPCOD = New DataColumn("PCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPCOD)
                Me.columnDS = New DataColumn("DS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDS)
                Me.columnSN_LR = New DataColumn("SN_LR", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSN_LR)
                Me.columnDATE_VR = New DataColumn("DATE_VR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_VR)
                Me.columnC_FINL = New DataColumn("C_FINL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_FINL)
                Me.columnPR_LR = New DataColumn("PR_LR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPR_LR)
                Me.columnA_COD = New DataColumn("A_COD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnA_COD)
                Me.columnNOMK_LS = New DataColumn("NOMK_LS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNOMK_LS)
                Me.columnKO_ALL = New DataColumn("KO_ALL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKO_ALL)
                Me.columnDOZ_ME = New DataColumn("DOZ_ME", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOZ_ME)
                Me.columnC_PFS = New DataColumn("C_PFS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_PFS)
                Me.columnDATE_OBR = New DataColumn("DATE_OBR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_OBR)
                Me.columnDATE_OTP = New DataColumn("DATE_OTP", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_OTP)
                Me.columnSL_ALL = New DataColumn("SL_ALL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSL_ALL)
                Me.columnD_TYPE = New DataColumn("D_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnD_TYPE)
                Me.columnSTATUS = New DataColumn("STATUS", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnNAME_MED = New DataColumn("NAME_MED", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_MED)
                Me.columnFIO = New DataColumn("FIO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIO)
                ' MaxLength applies when a value is stored. NAME_MED accepts up to 508 characters,
                ' and a 509-character string makes the assignment throw ArgumentException. The
                ' limits are also written into the schema that GetSchemaSerializable produces.
                Me.columnSS.MaxLength = 14
                Me.columnN_MZSR.MaxLength = 13
                Me.columnFAM.MaxLength = 40
                Me.columnIM.MaxLength = 40
                Me.columnOT.MaxLength = 40
                Me.columnW.MaxLength = 1
                Me.columnSERIA_DOC.MaxLength = 10
                Me.columnN_DOC.MaxLength = 10
                Me.columnMO.MaxLength = 5
                Me.columnMCOD.MaxLength = 14
                Me.columnC_OGRN.MaxLength = 15
                Me.columnPCOD.MaxLength = 22
                Me.columnDS.MaxLength = 7
                Me.columnSN_LR.MaxLength = 20
                Me.columnA_COD.MaxLength = 20
                Me.columnD_TYPE.MaxLength = 3
                Me.columnNAME_MED.MaxLength = 508
                ' FIO is read-only: it can be filled while a row is still detached, as
                ' AddAPT_RP_LRow does before Rows.Add. Once the row is in the table, assigning FIO
                ' or calling SetFIONull throws ReadOnlyException.
                Me.columnFIO.ReadOnly = true
                Me.columnFIO.MaxLength = 45
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's columns, every value DBNull. It is
            ''' not yet in Rows; fill it and pass it to AddAPT_RP_LRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewAPT_RP_LRow() As APT_RP_LRow
                Return CType(Me.NewRow,APT_RP_LRow)
            End Function
            
            ''' <summary>
            ''' Called by the base whenever it creates a row for this table, through NewRow or
            ''' during loading, so every row here is an APT_RP_LRow. The casts in Item and in the
            ''' typed event overrides rely on this.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New APT_RP_LRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base which row class this table uses, so row arrays it creates for this
            ''' table are typed as APT_RP_LRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(APT_RP_LRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so DataTable.RowChanged handlers see the change before
            ''' APT_RP_LRowChanged handlers. The typed argument passes on e.Action, such as Add,
            ''' Change or Commit, unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.APT_RP_LRowChangedEvent) Is Nothing) Then
                    RaiseEvent APT_RP_LRowChanged(Me, New APT_RP_LRowChangeEvent(CType(e.Row,APT_RP_LRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same order for the changing event: base RowChanging handlers run first, then
            ''' APT_RP_LRowChanging with the typed row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.APT_RP_LRowChangingEvent) Is Nothing) Then
                    RaiseEvent APT_RP_LRowChanging(Me, New APT_RP_LRowChangeEvent(CType(e.Row,APT_RP_LRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the base RowDeleted handlers; the row in the argument is already in the
            ''' Deleted state, so its current values can no longer be read through the typed
            ''' properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.APT_RP_LRowDeletedEvent) Is Nothing) Then
                    RaiseEvent APT_RP_LRowDeleted(Me, New APT_RP_LRowChangeEvent(CType(e.Row,APT_RP_LRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the base RowDeleting handlers, while the row still holds its values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.APT_RP_LRowDeletingEvent) Is Nothing) Then
                    RaiseEvent APT_RP_LRowDeleting(Me, New APT_RP_LRowChangeEvent(CType(e.Row,APT_RP_LRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted as
            ''' row.Delete does. GetChanges will therefore not report it, and nothing remains to
            ''' tell a later update that it existed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveAPT_RP_LRow(ByVal row As APT_RP_LRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for this table when it is serialized on its own. It adds the full
            ''' DataSet schema to xs and returns a complex type whose sequence allows any number of
            ''' elements from the XML Schema namespace for an inline schema, followed by one
            ''' required element from the diffgram namespace for the data. The type also carries the
            ''' DataSet namespace and the table type name as fixed attribute values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As recept_mo1 = New recept_mo1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MaxOccurs set to Decimal.MaxValue is how XmlSchemaParticle expresses unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with no MaxOccurs set means exactly one diffgram element is
                ' expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "APT_RP_LDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class APT_RP_LRow
            Inherits DataRow
            
            ''' <summary>
            ''' The table this row was created for, cached once in the constructor; a DataRow stays
            ''' with one table for its lifetime, so the field never needs refreshing.
            ''' </summary>
            Private tableAPT_RP_L As APT_RP_LDataTable
            
            ''' <summary>
            ''' Only this table's NewRowFromBuilder creates rows, so the cast of Me.Table to
            ''' APT_RP_LDataTable always matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAPT_RP_L = CType(Me.Table,APT_RP_LDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SS() As String
                Get
                    ' Reading the value through CType fails with InvalidCastException when the
                    ' column holds DBNull, and the getter rethrows that as StrongTypingException.
                    ' For example, reading SS on a fresh row from NewAPT_RP_LRow throws, so call
                    ' IsSSNull first wherever the column may be empty. The remaining getters
                    ' follow the same pattern.
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.SSColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores through the row indexer, so the column's rules apply: a string longer
                    ' than 14 characters throws ArgumentException, and for a row already in the
                    ' table the change raises the row changing and changed events.
                    Me(Me.tableAPT_RP_L.SSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_MZSR() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.N_MZSRColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_MZSR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.N_MZSRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FAM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.FAMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FAM' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.FAMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property IM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.IMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'IM' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.IMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OT() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.OTColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OT' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.OTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property W() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.WColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'W' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.WColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DR() As Date
                Get
                    Try 
                        ' Date cannot hold DBNull, so an empty DR makes this getter throw;
                        ' IsDRNull is the check to use first.
                        Return CType(Me(Me.tableAPT_RP_L.DRColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is stored as a Date; to empty the column use SetDRNull, since this
                    ' setter takes only a real date.
                    Me(Me.tableAPT_RP_L.DRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SERIA_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.SERIA_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SERIA_DOC' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.SERIA_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.N_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_DOC' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.N_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MO() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.MOColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MO' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.MOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.MCODColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MCOD' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.MCODColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property C_OGRN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.C_OGRNColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_OGRN' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.C_OGRNColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.PCODColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PCOD' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.PCODColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.DSColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.DSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SN_LR() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.SN_LRColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SN_LR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.SN_LRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_VR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.DATE_VRColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_VR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.DATE_VRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property C_FINL() As Decimal
                Get
                    Try 
                        ' Decimal getters behave like the others: DBNull raises
                        ' StrongTypingException rather than returning 0, so zero and empty stay
                        ' distinguishable only through IsC_FINLNull.
                        Return CType(Me(Me.tableAPT_RP_L.C_FINLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_FINL' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.C_FINLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PR_LR() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.PR_LRColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PR_LR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.PR_LRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property A_COD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.A_CODColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'A_COD' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.A_CODColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NOMK_LS() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.NOMK_LSColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NOMK_LS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.NOMK_LSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KO_ALL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.KO_ALLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KO_ALL' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.KO_ALLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DOZ_ME() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.DOZ_MEColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DOZ_ME' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.DOZ_MEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property C_PFS() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.C_PFSColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_PFS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.C_PFSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_OBR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.DATE_OBRColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_OBR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.DATE_OBRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_OTP() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.DATE_OTPColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_OTP' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.DATE_OTPColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SL_ALL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.SL_ALLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SL_ALL' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.SL_ALLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property D_TYPE() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.D_TYPEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'D_TYPE' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.D_TYPEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS() As Integer
                Get
                    Try 
                        ' STATUS is the only Integer column; an empty value throws here instead of
                        ' reading as 0.
                        Return CType(Me(Me.tableAPT_RP_L.STATUSColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STATUS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.STATUSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NAME_MED() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.NAME_MEDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAME_MED' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.NAME_MEDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FIO() As String
                Get
                    Try 
                        ' FIO can be read like any other column; only writing it is limited by the
                        ' read-only setting.
                        Return CType(Me(Me.tableAPT_RP_L.FIOColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FIO' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Works only while the row is detached; for a row already in the table the
                    ' read-only FIO column makes this assignment throw ReadOnlyException.
                    Me(Me.tableAPT_RP_L.FIOColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Is...Null methods read the row's value through DataRow.IsNull; call them before
            ''' any typed getter whose column may be empty, since those getters throw on DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.SSColumn)
            End Function
            
            ''' <summary>
            ''' The Set...Null methods store DBNull directly. For the Date, Decimal and Integer
            ''' columns this is the only way through the typed API to empty a value, because their
            ''' setters accept only real values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSSNull()
                Me(Me.tableAPT_RP_L.SSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_MZSRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.N_MZSRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_MZSRNull()
                Me(Me.tableAPT_RP_L.N_MZSRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFAMNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.FAMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFAMNull()
                Me(Me.tableAPT_RP_L.FAMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIMNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.IMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIMNull()
                Me(Me.tableAPT_RP_L.IMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOTNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.OTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOTNull()
                Me(Me.tableAPT_RP_L.OTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.WColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWNull()
                Me(Me.tableAPT_RP_L.WColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDRNull()
                ' Clears DR after AddAPT_RP_LRow, whose Date parameter cannot pass an empty value.
                Me(Me.tableAPT_RP_L.DRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSERIA_DOCNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.SERIA_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSERIA_DOCNull()
                Me(Me.tableAPT_RP_L.SERIA_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.N_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_DOCNull()
                Me(Me.tableAPT_RP_L.N_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMONull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.MOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMONull()
                Me(Me.tableAPT_RP_L.MOColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMCODNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.MCODColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMCODNull()
                Me(Me.tableAPT_RP_L.MCODColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsC_OGRNNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.C_OGRNColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetC_OGRNNull()
                Me(Me.tableAPT_RP_L.C_OGRNColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPCODNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.PCODColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPCODNull()
                Me(Me.tableAPT_RP_L.PCODColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDSNull()
                Me(Me.tableAPT_RP_L.DSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSN_LRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.SN_LRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSN_LRNull()
                Me(Me.tableAPT_RP_L.SN_LRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_VRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DATE_VRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_VRNull()
                Me(Me.tableAPT_RP_L.DATE_VRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsC_FINLNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.C_FINLColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetC_FINLNull()
                Me(Me.tableAPT_RP_L.C_FINLColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPR_LRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.PR_LRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPR_LRNull()
                Me(Me.tableAPT_RP_L.PR_LRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsA_CODNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.A_CODColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetA_CODNull()
                Me(Me.tableAPT_RP_L.A_CODColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNOMK_LSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.NOMK_LSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNOMK_LSNull()
                Me(Me.tableAPT_RP_L.NOMK_LSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKO_ALLNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.KO_ALLColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKO_ALLNull()
                Me(Me.tableAPT_RP_L.KO_ALLColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDOZ_MENull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DOZ_MEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDOZ_MENull()
                Me(Me.tableAPT_RP_L.DOZ_MEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsC_PFSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.C_PFSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetC_PFSNull()
                Me(Me.tableAPT_RP_L.C_PFSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_OBRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DATE_OBRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_OBRNull()
                Me(Me.tableAPT_RP_L.DATE_OBRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_OTPNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DATE_OTPColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_OTPNull()
                Me(Me.tableAPT_RP_L.DATE_OTPColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSL_ALLNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.SL_ALLColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSL_ALLNull()
                Me(Me.tableAPT_RP_L.SL_ALLColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsD_TYPENull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.D_TYPEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetD_TYPENull()
                Me(Me.tableAPT_RP_L.D_TYPEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUSNull()
                ' Clears STATUS; afterwards IsSTATUSNull returns True and the STATUS getter throws
                ' until a value is set again.
                Me(Me.tableAPT_RP_L.STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNAME_MEDNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.NAME_MEDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNAME_MEDNull()
                Me(Me.tableAPT_RP_L.NAME_MEDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFIONull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.FIOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFIONull()
                ' Subject to the read-only rule on FIO: it succeeds only while the row is
                ' detached.
                Me(Me.tableAPT_RP_L.FIOColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class APT_RP_LRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row and action are captured once in the constructor and exposed read-only, so every
            ''' handler of one event sees the same pair.
            ''' </summary>
            Private eventRow As APT_RP_LRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Built by the table's On... overrides from the base DataRowChangeEventArgs, with the
            ''' row cast to APT_RP_LRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As APT_RP_LRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The typed row the event concerns; in a RowDeleted handler this row is already marked
            ''' Deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As APT_RP_LRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The DataRowAction passed on from the base event, for example Add, Change, Delete or
            ''' Commit, so one handler can tell the cases apart.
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
