' Option Strict Off lets the casts in this file convert implicitly, and the code defines a typed
' DataSet with one table, APT_RP_L, of thirty typed columns, plus typed table, row and row-event
' classes nested inside it. The DataSet builds the table in InitClass and keeps its field
' tableAPT_RP_L in step with the Tables collection through InitVars. InitVars runs again after
' cloning, XML reading, deserialization and any removal from the table or relation collections.
' The table caches its DataColumn objects the same way, and each APT_RP_LRow reads and writes
' values through those cached columns, so the caches must be rebound whenever the columns may have
' been rebuilt. Row change notifications from the base DataTable are re-raised as typed
' APT_RP_LRowChangeEvent events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost21

    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    <Serializable(), _
     XmlRoot("recept_ogrn_lpu1"), _
     XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
     ToolboxItem(True), _
     DesignerCategoryAttribute("code")> _
    Public Class recept_ogrn_lpu1
        Inherits DataSet

        ''' <summary>
        ''' Typed reference to the table named APT_RP_L in the base Tables collection; it is a cache
        ''' rather than the owner, and InitVars reassigns it by name, so it becomes Nothing once
        ''' that table is gone.
        ''' </summary>
        Private tableAPT_RP_L As APT_RP_LDataTable

        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode property; it starts as
        ''' IncludeSchema, InitClass assigns the same value again, and Clone copies it to the new
        ''' instance explicitly.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema


        ''' <summary>
        ''' Default constructor: InitClass runs between BeginInit and EndInit so the table and its
        ''' columns are set up as one initialization batch, and SchemaChanged is then hooked to both
        ''' the table and relation collections so the cached table field is refreshed when something
        ''' is removed.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.BeginInit()
            Me.InitClass()
            ' The handler is attached only after InitClass has added APT_RP_L, so building the
            ' table does not pass through SchemaChanged; one delegate instance serves both
            ' collections.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit()
        End Sub


        ''' <summary>
        ''' Deserialization constructor: the base is called with schema construction turned off, and
        ''' the code then takes one of two paths. Binary payloads already hold the typed tables, so
        ''' only the cached field is rebound. Otherwise the schema string stored under XmlSchema is
        ''' read, and the rows follow from GetSerializationData.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, False)
            ' In binary form the APT_RP_L table arrives as an APT_RP_LDataTable whose own
            ' serialization constructor already ran its InitVars, so InitVars(False) rebinds only
            ' the DataSet field and skips the column lookups.
            If (Me.IsBinarySerialized(info, context) = True) Then
                Me.InitVars(False)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' Returning here keeps the XML schema branch below from running and keeps the
                ' handlers from being attached a second time.
                Return
            End If
            ' The schema travels as an XSD string; with IncludeSchema it is parsed into a scratch
            ' DataSet first so that the typed table class can replace the plain table the schema
            ' describes.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' Only a table named exactly APT_RP_L is wrapped in the typed class. Its Friend
                ' constructor copies table settings but no columns; those arrive through the Merge
                ' below.
                If (Not (ds.Tables("APT_RP_L")) Is Nothing) Then
                    MyBase.Tables.Add(New APT_RP_LDataTable(ds.Tables("APT_RP_L")))
                End If
                ' Copies the DataSet-level settings read from the schema onto this instance, so
                ' name, prefix, namespace, locale, case sensitivity and constraint enforcement
                ' match the serialized DataSet.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add brings over every
                ' column and any other table from the scratch set; the typed APT_RP_L receives its
                ' columns here, which is why InitVars must come next to cache them.
                Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
                Me.InitVars()
            Else
                ' Without IncludeSchema the schema string is read directly into this instance
                ' instead of going through a scratch set.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the stored row data now that the schema is in place; the order matters because
            ' rows can only be filled into existing columns.
            Me.GetSerializationData(info, context)
            ' Attached at the very end, after all tables are added, for the same reason as in the
            ' default constructor.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub


        ''' <summary>
        ''' Typed access to the single table. Browsable(False) hides it from property grids, and
        ''' Content visibility makes designers persist the table's contents rather than the
        ''' reference. It returns Nothing after the table is removed, since SchemaChanged reruns
        ''' InitVars.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(False), _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property APT_RP_L() As APT_RP_LDataTable
            Get
                Return Me.tableAPT_RP_L
            End Get
        End Property


        ''' <summary>
        ''' Stores the mode in _schemaSerializationMode rather than in the base; Clone copies it
        ''' from here, and Visible designer serialization persists a chosen value.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.BrowsableAttribute(True), _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set(ByVal value As System.Data.SchemaSerializationMode)
                Me._schemaSerializationMode = value
            End Set
        End Property


        ''' <summary>
        ''' Shadows the base Tables property only to add the Hidden designer attribute; the
        ''' collection returned is the base one.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property


        ''' <summary>
        ''' Same pattern as Tables: the base relation collection, hidden from designer
        ''' serialization.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property


        ''' <summary>
        ''' Override the base DataSet calls when it needs this derived type's structure; it rebuilds
        ''' the table through InitClass inside BeginInit/EndInit like the default constructor, but
        ''' does not hook SchemaChanged.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' MyBase.Clone returns an instance of this class carrying the schema; InitVars then
        ''' rebinds the cached table and column fields to that instance's own objects, and the
        ''' serialization mode is copied because it lives in the private field.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As System.Data.DataSet
            Dim cln As recept_ogrn_lpu1 = CType(MyBase.Clone, recept_ogrn_lpu1)
            cln.InitVars()
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function

        ''' <summary>
        ''' Returning False keeps designers from writing the Tables collection out; the typed class
        ''' rebuilds its table itself in InitClass.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Returning False keeps designers from writing the Relations collection out; no relations
        ''' are created in InitClass.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Entry point when the DataSet is read through XML serialization. With IncludeSchema it
        ''' empties this instance, reads schema and rows into a scratch DataSet, substitutes a typed
        ''' APT_RP_L and merges; otherwise it reads straight into this instance. Both paths end with
        ''' InitVars so the cached fields point at the objects just read.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset empties this instance so the incoming schema and rows replace, rather than
                ' add to, what it held before.
                Me.Reset()
                Dim ds As DataSet = New DataSet()
                ' Reads both the inline schema and the rows from the reader into the scratch set.
                ds.ReadXml(reader)
                ' Same substitution as in the deserialization constructor: a plain APT_RP_L table
                ' becomes an empty typed table whose columns come from the Merge.
                If (Not (ds.Tables("APT_RP_L")) Is Nothing) Then
                    MyBase.Tables.Add(New APT_RP_LDataTable(ds.Tables("APT_RP_L")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' After Merge the typed table owns the columns and rows, so InitVars can now find
                ' each column by name.
                Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
                Me.InitVars()
            Else
                ' Without an inline schema the rows are read into the typed schema this instance
                ' already has.
                Me.ReadXml(reader)
                Me.InitVars()
            End If
        End Sub

        ''' <summary>
        ''' Writes this instance's schema into a memory stream as XSD and parses it back as an
        ''' XmlSchema object; used by both schema-provider methods. Passing Nothing as the encoding
        ''' makes XmlTextWriter write UTF-8.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' WriteXmlSchema leaves the stream at its end, so it is rewound to position 0 before
            ' reading; without this the reader would see no content.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function

        ''' <summary>
        ''' Full rebind: the DataSet's table field and then, through InitVars(True), the table's
        ''' column fields.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Friend Overloads Sub InitVars()
            Me.InitVars(True)
        End Sub

        ''' <summary>
        ''' initTable False rebinds only tableAPT_RP_L. A missing table is tolerated: the field
        ''' becomes Nothing and the column step is skipped.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableAPT_RP_L = CType(MyBase.Tables("APT_RP_L"), APT_RP_LDataTable)
            If (initTable = True) Then
                If (Not (Me.tableAPT_RP_L) Is Nothing) Then
                    Me.tableAPT_RP_L.InitVars()
                End If
            End If
        End Sub

        ''' <summary>
        ''' Sets the DataSet's name, empty prefix, namespace and constraint mode, then creates the
        ''' single typed table and adds it to the base collection; the namespace set here is the one
        ''' both schema providers place in their output.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.DataSetName = "recept_ogrn_lpu1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/recept_ogrn_lpu1.xsd"
            Me.EnforceConstraints = True
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableAPT_RP_L = New APT_RP_LDataTable()
            MyBase.Tables.Add(Me.tableAPT_RP_L)
        End Sub

        ''' <summary>
        ''' Returning False tells designers not to persist the APT_RP_L property on its own.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Private Function ShouldSerializeAPT_RP_L() As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Reacts only to Remove actions on tables or relations. For example, removing APT_RP_L
        ''' from Tables reruns InitVars, tableAPT_RP_L becomes Nothing, and the APT_RP_L property
        ''' then returns Nothing; adds are not handled because the code paths in this class that add
        ''' the table set the field themselves.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Private Sub SchemaChanged( _
                    ByVal sender As Object, _
                    ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars()
            End If
        End Sub

        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute on the class: it adds the DataSet's full schema
        ''' to the caller's set and returns a complex type whose content is one wildcard element in
        ''' the DataSet's namespace. A throwaway instance is built only to obtain that schema and
        ''' namespace.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As recept_ogrn_lpu1 = New recept_ogrn_lpu1()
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
        ''' Signature shared by the four typed row events of APT_RP_LDataTable.
        ''' </summary>
        Public Delegate Sub APT_RP_LRowChangeEventHandler(ByVal sender As Object, ByVal e As APT_RP_LRowChangeEvent)

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(), _
         XmlSchemaProviderAttribute("GetTypedTableSchema"), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Class APT_RP_LDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable

            ''' <summary>
            ''' Column SS: String, at most 14 characters, position 0 in the ItemArray order used by
            ''' AddAPT_RP_LRow.
            ''' </summary>
            Private columnSS As DataColumn

            ''' <summary>
            ''' Column N_MZSR: String of at most 13 characters, position 1.
            ''' </summary>
            Private columnN_MZSR As DataColumn

            ''' <summary>
            ''' Column FAM: String of at most 40 characters, position 2.
            ''' </summary>
            Private columnFAM As DataColumn

            ''' <summary>
            ''' Column IM: String of at most 40 characters, position 3.
            ''' </summary>
            Private columnIM As DataColumn

            ''' <summary>
            ''' Column OT: String of at most 40 characters, position 4.
            ''' </summary>
            Private columnOT As DataColumn

            ''' <summary>
            ''' Column W: String of at most one character, position 5.
            ''' </summary>
            Private columnW As DataColumn

            ''' <summary>
            ''' Column DR: DateTime, position 6, no length limit.
            ''' </summary>
            Private columnDR As DataColumn

            ''' <summary>
            ''' Column SERIA_DOC: String of at most 10 characters, position 7.
            ''' </summary>
            Private columnSERIA_DOC As DataColumn

            ''' <summary>
            ''' Column N_DOC: String of at most 10 characters, position 8.
            ''' </summary>
            Private columnN_DOC As DataColumn

            ''' <summary>
            ''' Column MO: String of at most 5 characters, position 9.
            ''' </summary>
            Private columnMO As DataColumn

            ''' <summary>
            ''' Column MCOD: String of at most 14 characters, position 10.
            ''' </summary>
            Private columnMCOD As DataColumn

            ''' <summary>
            ''' Column C_OGRN: String of at most 15 characters, position 11.
            ''' </summary>
            Private columnC_OGRN As DataColumn

            ''' <summary>
            ''' Column PCOD: String of at most 22 characters, position 12.
            ''' </summary>
            Private columnPCOD As DataColumn

            ''' <summary>
            ''' Column DS: String of at most 7 characters, position 13.
            ''' </summary>
            Private columnDS As DataColumn

            ''' <summary>
            ''' Column SN_LR: String of at most 20 characters, position 14.
            ''' </summary>
            Private columnSN_LR As DataColumn

            ''' <summary>
            ''' Column DATE_VR: DateTime, position 15.
            ''' </summary>
            Private columnDATE_VR As DataColumn

            ''' <summary>
            ''' Column C_FINL: Decimal, position 16.
            ''' </summary>
            Private columnC_FINL As DataColumn

            ''' <summary>
            ''' Column PR_LR: Decimal, position 17.
            ''' </summary>
            Private columnPR_LR As DataColumn

            ''' <summary>
            ''' Column A_COD: String of at most 20 characters, position 18.
            ''' </summary>
            Private columnA_COD As DataColumn

            ''' <summary>
            ''' Column NOMK_LS: Decimal, position 19.
            ''' </summary>
            Private columnNOMK_LS As DataColumn

            ''' <summary>
            ''' Column KO_ALL: Decimal, position 20.
            ''' </summary>
            Private columnKO_ALL As DataColumn

            ''' <summary>
            ''' Column DOZ_ME: Decimal, position 21.
            ''' </summary>
            Private columnDOZ_ME As DataColumn

            ''' <summary>
            ''' Column C_PFS: Decimal, position 22.
            ''' </summary>
            Private columnC_PFS As DataColumn

            ''' <summary>
            ''' Column DATE_OBR: DateTime, position 23.
            ''' </summary>
            Private columnDATE_OBR As DataColumn

            ''' <summary>
            ''' Column DATE_OTP: DateTime, position 24.
            ''' </summary>
            Private columnDATE_OTP As DataColumn

            ''' <summary>
            ''' Column SL_ALL: Decimal, position 25.
            ''' </summary>
            Private columnSL_ALL As DataColumn

            ''' <summary>
            ''' Column D_TYPE: String of at most 3 characters, position 26.
            ''' </summary>
            Private columnD_TYPE As DataColumn

            ''' <summary>
            ''' Column STATUS: Int32, position 27.
            ''' </summary>
            Private columnSTATUS As DataColumn

            ''' <summary>
            ''' Column NAME_MED: String of up to 508 characters, the longest limit in the table,
            ''' position 28.
            ''' </summary>
            Private columnNAME_MED As DataColumn

            ''' <summary>
            ''' Column FIO: read-only String of at most 45 characters, last position, 29.
            ''' </summary>
            Private columnFIO As DataColumn


            ''' <summary>
            ''' Standalone constructor: names the table APT_RP_L, the exact name the DataSet's
            ''' InitVars looks up, and builds every column inside BeginInit/EndInit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Sub New()
                MyBase.New()
                Me.TableName = "APT_RP_L"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' Builds an empty typed table from a table read out of a schema. Case sensitivity,
            ''' locale and namespace are copied only where the source table differs from its own
            ''' DataSet, so otherwise they follow the DataSet this table joins. Columns are not
            ''' copied here. The source table must belong to a DataSet, because table.DataSet is
            ''' dereferenced.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New()
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two separate culture objects for
                ' the same culture count as equal and nothing is copied.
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
            ''' Binary deserialization of the table itself: the base restores columns and rows, then
            ''' InitVars caches the columns by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Protected Sub New( _
                        ByVal info As System.Runtime.Serialization.SerializationInfo, _
                        ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            ''' <summary>
            ''' Column accessors return the cached fields, which stay Nothing until InitClass or
            ''' InitVars has run on this instance; the row properties depend on them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property SSColumn() As DataColumn
                Get
                    Return Me.columnSS
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property N_MZSRColumn() As DataColumn
                Get
                    Return Me.columnN_MZSR
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property FAMColumn() As DataColumn
                Get
                    Return Me.columnFAM
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property IMColumn() As DataColumn
                Get
                    Return Me.columnIM
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property OTColumn() As DataColumn
                Get
                    Return Me.columnOT
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property WColumn() As DataColumn
                Get
                    Return Me.columnW
                End Get
            End Property

            ''' <summary>
            ''' DR is one of four DateTime columns, with DATE_VR, DATE_OBR and DATE_OTP; none has a
            ''' length limit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property DRColumn() As DataColumn
                Get
                    Return Me.columnDR
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property SERIA_DOCColumn() As DataColumn
                Get
                    Return Me.columnSERIA_DOC
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property N_DOCColumn() As DataColumn
                Get
                    Return Me.columnN_DOC
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property MOColumn() As DataColumn
                Get
                    Return Me.columnMO
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property MCODColumn() As DataColumn
                Get
                    Return Me.columnMCOD
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property C_OGRNColumn() As DataColumn
                Get
                    Return Me.columnC_OGRN
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property PCODColumn() As DataColumn
                Get
                    Return Me.columnPCOD
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property DSColumn() As DataColumn
                Get
                    Return Me.columnDS
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property SN_LRColumn() As DataColumn
                Get
                    Return Me.columnSN_LR
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property DATE_VRColumn() As DataColumn
                Get
                    Return Me.columnDATE_VR
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property C_FINLColumn() As DataColumn
                Get
                    Return Me.columnC_FINL
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property PR_LRColumn() As DataColumn
                Get
                    Return Me.columnPR_LR
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property A_CODColumn() As DataColumn
                Get
                    Return Me.columnA_COD
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property NOMK_LSColumn() As DataColumn
                Get
                    Return Me.columnNOMK_LS
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property KO_ALLColumn() As DataColumn
                Get
                    Return Me.columnKO_ALL
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property DOZ_MEColumn() As DataColumn
                Get
                    Return Me.columnDOZ_ME
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property C_PFSColumn() As DataColumn
                Get
                    Return Me.columnC_PFS
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property DATE_OBRColumn() As DataColumn
                Get
                    Return Me.columnDATE_OBR
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property DATE_OTPColumn() As DataColumn
                Get
                    Return Me.columnDATE_OTP
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property SL_ALLColumn() As DataColumn
                Get
                    Return Me.columnSL_ALL
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property D_TYPEColumn() As DataColumn
                Get
                    Return Me.columnD_TYPE
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property STATUSColumn() As DataColumn
                Get
                    Return Me.columnSTATUS
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property NAME_MEDColumn() As DataColumn
                Get
                    Return Me.columnNAME_MED
                End Get
            End Property

            ''' <summary>
            ''' Returns the FIO column, whose ReadOnly flag is set in InitClass.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property FIOColumn() As DataColumn
                Get
                    Return Me.columnFIO
                End Get
            End Property

            ''' <summary>
            ''' Same value as Rows.Count, so rows marked Deleted but not yet accepted are still
            ''' counted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Default indexer: table(i) returns Rows(i) cast to the typed row; an index outside 0
            ''' to Count-1 raises the row collection's IndexOutOfRangeException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As APT_RP_LRow
                Get
                    Return CType(Me.Rows(index), APT_RP_LRow)
                End Get
            End Property

            ''' <summary>
            ''' Typed counterparts of the base row events, raised by the On… overrides below after
            ''' the base notification.
            ''' </summary>
            Public Event APT_RP_LRowChanging As APT_RP_LRowChangeEventHandler

            Public Event APT_RP_LRowChanged As APT_RP_LRowChangeEventHandler

            Public Event APT_RP_LRowDeleting As APT_RP_LRowChangeEventHandler

            Public Event APT_RP_LRowDeleted As APT_RP_LRowChangeEventHandler

            ''' <summary>
            ''' Adds a row obtained from NewAPT_RP_LRow; Rows.Add rejects a row that already belongs
            ''' to a table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Overloads Sub AddAPT_RP_LRow(ByVal row As APT_RP_LRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Builds and appends a row from thirty values given in column order. Date, Decimal and
            ''' Integer parameters cannot carry DBNull, so through this overload those columns
            ''' always receive a value; use NewAPT_RP_LRow and the Set…Null methods to leave one
            ''' empty.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Overloads Function AddAPT_RP_LRow( _
                        ByVal SS As String, _
                        ByVal N_MZSR As String, _
                        ByVal FAM As String, _
                        ByVal IM As String, _
                        ByVal OT As String, _
                        ByVal W As String, _
                        ByVal DR As Date, _
                        ByVal SERIA_DOC As String, _
                        ByVal N_DOC As String, _
                        ByVal MO As String, _
                        ByVal MCOD As String, _
                        ByVal C_OGRN As String, _
                        ByVal PCOD As String, _
                        ByVal DS As String, _
                        ByVal SN_LR As String, _
                        ByVal DATE_VR As Date, _
                        ByVal C_FINL As Decimal, _
                        ByVal PR_LR As Decimal, _
                        ByVal A_COD As String, _
                        ByVal NOMK_LS As Decimal, _
                        ByVal KO_ALL As Decimal, _
                        ByVal DOZ_ME As Decimal, _
                        ByVal C_PFS As Decimal, _
                        ByVal DATE_OBR As Date, _
                        ByVal DATE_OTP As Date, _
                        ByVal SL_ALL As Decimal, _
                        ByVal D_TYPE As String, _
                        ByVal STATUS As Integer, _
                        ByVal NAME_MED As String, _
                        ByVal FIO As String) As APT_RP_LRow
                Dim rowAPT_RP_LRow As APT_RP_LRow = CType(Me.NewRow, APT_RP_LRow)
                ' ItemArray assigns by position, so this array must follow the column order
                ' created in InitClass: index 0 goes to SS, 6 to DR, 27 to STATUS and 29 to FIO.
                ' Reordering either side silently shifts values between columns or fails the type
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {SS, N_MZSR, FAM, IM, OT, W, DR, SERIA_DOC, N_DOC, MO, MCOD, C_OGRN, PCOD, DS, SN_LR, DATE_VR, C_FINL, PR_LR, A_COD, NOMK_LS, KO_ALL, DOZ_ME, C_PFS, DATE_OBR, DATE_OTP, SL_ALL, D_TYPE, STATUS, NAME_MED, FIO}
                ' FIO is read-only, but the row is still detached at this point, so it can receive
                ' its value; once the row has been added the column rejects changes.
                rowAPT_RP_LRow.ItemArray = CType(columnValuesArray, Object())
                ' Adding the row raises the changing and changed notifications, so typed handlers
                ' run before the row is returned.
                Me.Rows.Add(rowAPT_RP_LRow)
                Return rowAPT_RP_LRow
            End Function

            ''' <summary>
            ''' Enumerates Rows, so For Each over the table yields the typed rows, including those
            ''' marked Deleted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function

            ''' <summary>
            ''' After the base copy, InitVars rebinds the column fields by name to the clone's own
            ''' columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Overrides Function Clone() As DataTable
                Dim cln As APT_RP_LDataTable = CType(MyBase.Clone, APT_RP_LDataTable)
                cln.InitVars()
                Return cln
            End Function

            ''' <summary>
            ''' Lets base operations that copy this table create the typed class instead of a plain
            ''' DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Protected Overrides Function CreateInstance() As DataTable
                Return New APT_RP_LDataTable()
            End Function

            ''' <summary>
            ''' Rebinds every column field by name from the current Columns collection; a name that
            ''' is missing leaves its field Nothing. Called after cloning, deserialization and
            ''' merging, when columns exist but the fields do not yet point at them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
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
            ''' Creates the thirty columns in a fixed order, each mapped to an XML element with no
            ''' expression, then sets MaxLength on the String columns and marks FIO read-only. The
            ''' DateTime, Decimal and Int32 columns get no length limit. This order defines the
            ''' ItemArray positions used by AddAPT_RP_LRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Private Sub InitClass()
                Me.columnSS = New DataColumn("SS", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSS)
                Me.columnN_MZSR = New DataColumn("N_MZSR", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_MZSR)
                Me.columnFAM = New DataColumn("FAM", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAM)
                Me.columnIM = New DataColumn("IM", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIM)
                Me.columnOT = New DataColumn("OT", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOT)
                Me.columnW = New DataColumn("W", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnW)
                Me.columnDR = New DataColumn("DR", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDR)
                Me.columnSERIA_DOC = New DataColumn("SERIA_DOC", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIA_DOC)
                Me.columnN_DOC = New DataColumn("N_DOC", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_DOC)
                Me.columnMO = New DataColumn("MO", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMO)
                Me.columnMCOD = New DataColumn("MCOD", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCOD)
                Me.columnC_OGRN = New DataColumn("C_OGRN", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_OGRN)
                Me.columnPCOD = New DataColumn("PCOD", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPCOD)
                Me.columnDS = New DataColumn("DS", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDS)
                Me.columnSN_LR = New DataColumn("SN_LR", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSN_LR)
                Me.columnDATE_VR = New DataColumn("DATE_VR", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_VR)
                Me.columnC_FINL = New DataColumn("C_FINL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_FINL)
                Me.columnPR_LR = New DataColumn("PR_LR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPR_LR)
                Me.columnA_COD = New DataColumn("A_COD", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnA_COD)
                Me.columnNOMK_LS = New DataColumn("NOMK_LS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNOMK_LS)
                Me.columnKO_ALL = New DataColumn("KO_ALL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKO_ALL)
                Me.columnDOZ_ME = New DataColumn("DOZ_ME", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOZ_ME)
                Me.columnC_PFS = New DataColumn("C_PFS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_PFS)
                Me.columnDATE_OBR = New DataColumn("DATE_OBR", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_OBR)
                Me.columnDATE_OTP = New DataColumn("DATE_OTP", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_OTP)
                Me.columnSL_ALL = New DataColumn("SL_ALL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSL_ALL)
                Me.columnD_TYPE = New DataColumn("D_TYPE", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnD_TYPE)
                Me.columnSTATUS = New DataColumn("STATUS", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnNAME_MED = New DataColumn("NAME_MED", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_MED)
                Me.columnFIO = New DataColumn("FIO", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIO)
                ' MaxLength counts characters in String columns, e.g. W accepts "A" but not "AB",
                ' and SS takes 14 characters but not 15.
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
                ' ReadOnly lets FIO be filled while a row is detached, as AddAPT_RP_LRow does, but
                ' not changed after the row is in the table.
                Me.columnFIO.ReadOnly = True
                Me.columnFIO.MaxLength = 45
            End Sub

            ''' <summary>
            ''' Returns a detached row with this table's schema and column defaults; it is not in
            ''' Rows until passed to AddAPT_RP_LRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Function NewAPT_RP_LRow() As APT_RP_LRow
                Return CType(Me.NewRow, APT_RP_LRow)
            End Function

            ''' <summary>
            ''' Factory that the base NewRow goes through, which is why the CType casts of NewRow
            ''' and of e.Row in this class succeed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New APT_RP_LRow(builder)
            End Function

            ''' <summary>
            ''' Gives the base table the typed row class, so arrays of rows it creates use that
            ''' type.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(APT_RP_LRow)
            End Function

            ''' <summary>
            ''' Base notification first, then the typed event, raised only when a handler is
            ''' attached, by checking the event's hidden backing field.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.APT_RP_LRowChangedEvent) Is Nothing) Then
                    RaiseEvent APT_RP_LRowChanged(Me, New APT_RP_LRowChangeEvent(CType(e.Row, APT_RP_LRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before a change is committed; an exception thrown by a handler here
            ''' propagates and the change does not take place.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.APT_RP_LRowChangingEvent) Is Nothing) Then
                    RaiseEvent APT_RP_LRowChanging(Me, New APT_RP_LRowChangeEvent(CType(e.Row, APT_RP_LRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised after deletion, when the row's current values can no longer be read through
            ''' the typed properties.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.APT_RP_LRowDeletedEvent) Is Nothing) Then
                    RaiseEvent APT_RP_LRowDeleted(Me, New APT_RP_LRowChangeEvent(CType(e.Row, APT_RP_LRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raised before deletion, while the row's values are still readable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.APT_RP_LRowDeletingEvent) Is Nothing) Then
                    RaiseEvent APT_RP_LRowDeleting(Me, New APT_RP_LRowChangeEvent(CType(e.Row, APT_RP_LRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
            ''' deletion is kept for a later AcceptChanges or update.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Sub RemoveAPT_RP_LRow(ByVal row As APT_RP_LRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Schema provider for the table on its own: it adds the whole DataSet schema to the
            ''' caller's set, then returns a type made of any number of optional elements from the
            ''' XML Schema namespace followed by one element from the diffgram namespace, both
            ''' processed laxly. Two fixed attributes carry the DataSet namespace and the table type
            ''' name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As recept_ogrn_lpu1 = New recept_ogrn_lpu1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue serves as the unbounded upper occurrence limit for the schema
                ' wildcard.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one diffgram element is required, while the schema wildcard before it
                ' may be absent.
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
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Class APT_RP_LRow
            Inherits DataRow

            ''' <summary>
            ''' The owning typed table, captured once at construction so every accessor can reach
            ''' its cached columns without casting Table each time.
            ''' </summary>
            Private tableAPT_RP_L As APT_RP_LDataTable

            ''' <summary>
            ''' Rows are built by the table's NewRowFromBuilder; the cast of Me.Table assumes the
            ''' owning table is an APT_RP_LDataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableAPT_RP_L = CType(Me.Table, APT_RP_LDataTable)
            End Sub

            ''' <summary>
            ''' Reading DBNull makes the CType cast throw InvalidCastException, which is rethrown as
            ''' StrongTypingException naming the column; call IsSSNull first when SS may be empty.
            ''' Values are limited to 14 characters.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property SS() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.SSColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.SSColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A DBNull N_MZSR surfaces as StrongTypingException rather than InvalidCastException;
            ''' values beyond 13 characters exceed the column's MaxLength.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property N_MZSR() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.N_MZSRColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_MZSR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.N_MZSRColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' FAM, IM and OT share the 40-character limit and the same DBNull behavior.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property FAM() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.FAMColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FAM' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.FAMColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Check IsIMNull before reading when the column may be empty; the setter writes
            ''' through the cached IMColumn of the owning table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property IM() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.IMColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'IM' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.IMColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Reading an empty OT throws rather than returning Nothing or an empty string.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property OT() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.OTColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OT' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.OTColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Column limit is one character, so a single-character string is the longest value
            ''' accepted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property W() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.WColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'W' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.WColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' DBNull cannot be converted to Date, so an empty DR throws StrongTypingException; no
            ''' default date is substituted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property DR() As Date
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.DRColumn), Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Date)
                    Me(Me.tableAPT_RP_L.DRColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' SERIA_DOC and N_DOC share the 10-character limit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property SERIA_DOC() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.SERIA_DOCColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SERIA_DOC' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.SERIA_DOCColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public Property N_DOC() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.N_DOCColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_DOC' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.N_DOCColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Five-character limit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property MO() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.MOColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MO' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.MOColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Same 14-character limit as SS.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property MCOD() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.MCODColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MCOD' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.MCODColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' 15-character limit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property C_OGRN() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.C_OGRNColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_OGRN' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.C_OGRNColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' 22-character limit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property PCOD() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.PCODColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PCOD' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.PCODColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Seven-character limit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property DS() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.DSColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.DSColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' 20-character limit, the same as A_COD.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property SN_LR() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.SN_LRColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SN_LR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.SN_LRColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Same Date behavior as DR: an empty value throws instead of yielding a default.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property DATE_VR() As Date
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.DATE_VRColumn), Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_VR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Date)
                    Me(Me.tableAPT_RP_L.DATE_VRColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal getter: the cast unboxes the stored Decimal and throws on DBNull; numeric
            ''' columns have no MaxLength.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property C_FINL() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.C_FINLColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_FINL' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableAPT_RP_L.C_FINLColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal; IsPR_LRNull tells an empty value apart from zero.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property PR_LR() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.PR_LRColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PR_LR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableAPT_RP_L.PR_LRColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' 20-character limit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property A_COD() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.A_CODColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'A_COD' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.A_CODColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal; reading it from a row where it was never set throws unless a value was
            ''' supplied.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property NOMK_LS() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.NOMK_LSColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NOMK_LS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableAPT_RP_L.NOMK_LSColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal, read and written through the cached KO_ALLColumn.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property KO_ALL() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.KO_ALLColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KO_ALL' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableAPT_RP_L.KO_ALLColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal with the same DBNull rule as the other numeric columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property DOZ_ME() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.DOZ_MEColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DOZ_ME' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableAPT_RP_L.DOZ_MEColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal; check IsC_PFSNull before reading a row that may lack it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property C_PFS() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.C_PFSColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_PFS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableAPT_RP_L.C_PFSColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Date; empty values throw StrongTypingException on read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property DATE_OBR() As Date
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.DATE_OBRColumn), Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_OBR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Date)
                    Me(Me.tableAPT_RP_L.DATE_OBRColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Date; same rule as DATE_OBR.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property DATE_OTP() As Date
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.DATE_OTPColumn), Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_OTP' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Date)
                    Me(Me.tableAPT_RP_L.DATE_OTPColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal, the last numeric column before D_TYPE.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property SL_ALL() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.SL_ALLColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SL_ALL' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableAPT_RP_L.SL_ALLColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Three-character limit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property D_TYPE() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.D_TYPEColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'D_TYPE' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.D_TYPEColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Int32 column: the setter boxes the Integer, and an empty STATUS throws on read, so
            ''' an unset value and 0 can only be told apart with IsSTATUSNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property STATUS() As Integer
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.STATUSColumn), Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STATUS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Integer)
                    Me(Me.tableAPT_RP_L.STATUSColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Up to 508 characters, the largest limit in the table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property NAME_MED() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.NAME_MEDColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAME_MED' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.NAME_MEDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' The column is read-only, so this setter succeeds only while the row is detached;
            ''' once the row is in the table ADO.NET rejects the assignment. Values are limited to
            ''' 45 characters.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Property FIO() As String
                Get
                    Try
                        Return CType(Me(Me.tableAPT_RP_L.FIOColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FIO' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableAPT_RP_L.FIOColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Tests for DBNull without the exception the SS getter raises; each Is…Null method
            ''' follows the same pattern for its column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Function IsSSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.SSColumn)
            End Function

            ''' <summary>
            ''' Stores DBNull, the only way to empty a column through this class, since the typed
            ''' setters take String, Date, Decimal or Integer values; each Set…Null method follows
            ''' the same pattern.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetSSNull()
                Me(Me.tableAPT_RP_L.SSColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsN_MZSRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.N_MZSRColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetN_MZSRNull()
                Me(Me.tableAPT_RP_L.N_MZSRColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsFAMNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.FAMColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetFAMNull()
                Me(Me.tableAPT_RP_L.FAMColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsIMNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.IMColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetIMNull()
                Me(Me.tableAPT_RP_L.IMColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsOTNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.OTColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetOTNull()
                Me(Me.tableAPT_RP_L.OTColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsWNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.WColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetWNull()
                Me(Me.tableAPT_RP_L.WColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Needed before reading DR, because the Date getter cannot represent an empty value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Function IsDRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DRColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetDRNull()
                Me(Me.tableAPT_RP_L.DRColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsSERIA_DOCNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.SERIA_DOCColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetSERIA_DOCNull()
                Me(Me.tableAPT_RP_L.SERIA_DOCColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.N_DOCColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetN_DOCNull()
                Me(Me.tableAPT_RP_L.N_DOCColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsMONull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.MOColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetMONull()
                Me(Me.tableAPT_RP_L.MOColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsMCODNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.MCODColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetMCODNull()
                Me(Me.tableAPT_RP_L.MCODColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsC_OGRNNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.C_OGRNColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetC_OGRNNull()
                Me(Me.tableAPT_RP_L.C_OGRNColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsPCODNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.PCODColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetPCODNull()
                Me(Me.tableAPT_RP_L.PCODColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsDSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DSColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetDSNull()
                Me(Me.tableAPT_RP_L.DSColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsSN_LRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.SN_LRColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetSN_LRNull()
                Me(Me.tableAPT_RP_L.SN_LRColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsDATE_VRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DATE_VRColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetDATE_VRNull()
                Me(Me.tableAPT_RP_L.DATE_VRColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsC_FINLNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.C_FINLColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetC_FINLNull()
                Me(Me.tableAPT_RP_L.C_FINLColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsPR_LRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.PR_LRColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetPR_LRNull()
                Me(Me.tableAPT_RP_L.PR_LRColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsA_CODNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.A_CODColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetA_CODNull()
                Me(Me.tableAPT_RP_L.A_CODColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsNOMK_LSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.NOMK_LSColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetNOMK_LSNull()
                Me(Me.tableAPT_RP_L.NOMK_LSColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsKO_ALLNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.KO_ALLColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetKO_ALLNull()
                Me(Me.tableAPT_RP_L.KO_ALLColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsDOZ_MENull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DOZ_MEColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetDOZ_MENull()
                Me(Me.tableAPT_RP_L.DOZ_MEColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsC_PFSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.C_PFSColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetC_PFSNull()
                Me(Me.tableAPT_RP_L.C_PFSColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsDATE_OBRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DATE_OBRColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetDATE_OBRNull()
                Me(Me.tableAPT_RP_L.DATE_OBRColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsDATE_OTPNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DATE_OTPColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetDATE_OTPNull()
                Me(Me.tableAPT_RP_L.DATE_OTPColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsSL_ALLNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.SL_ALLColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetSL_ALLNull()
                Me(Me.tableAPT_RP_L.SL_ALLColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsD_TYPENull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.D_TYPEColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetD_TYPENull()
                Me(Me.tableAPT_RP_L.D_TYPEColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Distinguishes an empty STATUS from a stored 0.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Function IsSTATUSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.STATUSColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetSTATUSNull()
                Me(Me.tableAPT_RP_L.STATUSColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsNAME_MEDNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.NAME_MEDColumn)
            End Function

            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetNAME_MEDNull()
                Me(Me.tableAPT_RP_L.NAME_MEDColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public Function IsFIONull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.FIOColumn)
            End Function

            ''' <summary>
            ''' FIO's read-only flag applies here too: storing DBNull works only while the row is
            ''' detached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Sub SetFIONull()
                Me(Me.tableAPT_RP_L.FIOColumn) = System.Convert.DBNull
            End Sub
        End Class

        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
        Public Class APT_RP_LRowChangeEvent
            Inherits EventArgs

            ''' <summary>
            ''' The row the event concerns, the same object the table holds.
            ''' </summary>
            Private eventRow As APT_RP_LRow

            ''' <summary>
            ''' The DataRowAction the base table reported, e.g. Add, Change or Delete.
            ''' </summary>
            Private eventAction As DataRowAction

            ''' <summary>
            ''' Built by the table's On… overrides from the base event arguments, with the row
            ''' already cast to the typed class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()> _
            Public Sub New(ByVal row As APT_RP_LRow, ByVal action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property Row() As APT_RP_LRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
