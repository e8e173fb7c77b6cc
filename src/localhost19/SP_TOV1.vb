Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost19

    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    <Serializable(),  _
     ToolboxItem(true),  _
     XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
     DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     XmlRootAttribute("SP_TOV1")>  _
    Public Class SP_TOV1
        Inherits DataSet

        ''' <summary>
        ''' This is the single typed table. InitVars keeps this field in step with the Tables
        ''' collection.
        ''' </summary>
        Private tableSP_TOV As SP_TOVDataTable

        ''' <summary>
        ''' The default IncludeSchema sends the schema along with the rows. The overriding property
        ''' stores the mode here, not in the base class.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema

        ''' <summary>
        ''' Builds a dataset that is ready for use. InitClass sets the dataset settings and adds a
        ''' fresh SP_TOVDataTable, whose own constructor has already created its 26 columns.
        ''' SchemaChanged is then hooked to both collections. Nothing is read from outside, so the
        ''' SP_TOV property is not Nothing when this constructor returns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            ' InitClass runs between BeginInit and EndInit, so the table is added while the
            ' dataset is marked as initializing. EndInit closes that state after the handlers are
            ' attached.
            Me.BeginInit()
            Me.InitClass()
            ' SchemaChanged reacts only to removals. It keeps tableSP_TOV from pointing at a table
            ' that is no longer in the collection.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' The same delegate is attached to Tables and to Relations, so removing either a table
            ' or a relation runs InitVars again.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Rebuilds the dataset from runtime serialization data by one of three paths. The first
        ''' handles a binary payload. The second handles an XML payload whose schema is staged in a
        ''' plain DataSet and merged in. The third reads the schema of an XML payload straight into
        ''' this instance. This constructor does not call InitClass, so the typed table exists only
        ''' if one of these paths puts it in Tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Passing False asks the base constructor not to build the schema itself, so the
            ' branches below decide how the SP_TOV table and its columns come into being.
            MyBase.New(info, context, False)
            ' Binary payloads take a shorter path. InitVars(False) only rebinds the table field
            ' and leaves the table's cached column fields as they are.
            If (Me.IsBinarySerialized(info, context) = True) Then
                Me.InitVars(False)
                ' The binary branch returns early and never reaches the handlers at the end of the
                ' constructor, so it attaches its own pair of SchemaChanged handlers.
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' Returning here skips both the XML schema read and GetSerializationData. The
                ' table field holds whatever table named SP_TOV the collection already contains,
                ' or Nothing.
                Return
            End If
            ' Both remaining branches parse this schema string, so it is read once up front.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
            ' DetermineSchemaSerializationMode reads the mode recorded in the payload. It does not
            ' read this instance's own property, which still holds its field default at this
            ' point.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' The incoming schema is first loaded into a separate plain DataSet. Its table can
                ' then be looked up by name and wrapped as an SP_TOVDataTable before anything is
                ' added to this instance.
                Dim ds As System.Data.DataSet = New System.Data.DataSet
                ' The XmlTextReader wraps a StringReader over the schema text. Only the schema is
                ' read here; rows come later from GetSerializationData.
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' If the schema has no SP_TOV table, none is added, and the SP_TOV property
                ' returns Nothing after InitVars.
                If (Not (ds.Tables("SP_TOV")) Is Nothing) Then
                    ' The table built here carries only the name and table-level settings of the
                    ' incoming one, with no columns. The columns arrive with the Merge below,
                    ' which adds them because the missing-schema action is Add.
                    MyBase.Tables.Add(New SP_TOVDataTable(ds.Tables("SP_TOV")))
                End If
                ' The dataset-level settings of the incoming schema replace the defaults set in
                ' InitClass, including EnforceConstraints.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' These assignments come after the typed shell is added but before the Merge, so
                ' the Merge runs under the incoming EnforceConstraints value.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Passing False for preserveChanges lets incoming values overwrite existing rows.
                ' MissingSchemaAction.Add creates every column of the incoming SP_TOV table on the
                ' typed one, so afterwards InitVars has columns to bind to.
                Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
                ' This must follow the Merge. Before it the typed table has no columns, so every
                ' cached column field would be bound to Nothing.
                Me.InitVars()
            Else
                ' For any mode other than IncludeSchema, the schema text is read directly into
                ' this instance, with no staging DataSet and no Merge.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the schema exists, so every value has a column to land
            ' in.
            Me.GetSerializationData(info, context)
            ' The delegate is built once and shared by both collections, so a removal from either
            ' one leads to the same InitVars call.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Handlers are attached after the tables are in place, so the Add above never reaches
            ' SchemaChanged.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            ' Relations is reached through Me here and MyBase.Tables just above. The Shadows
            ' Relations property returns MyBase.Relations, so both forms name the same collection.
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub

        ''' <summary>
        ''' Returns only the cached field, so its value is whatever the last InitClass or InitVars
        ''' set. That is the table added by the constructor, the table found under the name SP_TOV
        ''' after deserialization or Clone, or Nothing once that table has been removed and
        ''' SchemaChanged has rebound the field. Browsable(False) keeps it out of the property grid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(False), _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property SP_TOV() As SP_TOVDataTable
            Get
                Return Me.tableSP_TOV
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter touch only this class's own field, and Clone and InitClass go
        ''' through this property. BrowsableAttribute(True) shows it in the designer's property
        ''' grid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.BrowsableAttribute(True), _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set(ByVal value As System.Data.SchemaSerializationMode)
                ' The setter stores any value as given and checks nothing, so ExcludeSchema is
                ' accepted here just as IncludeSchema is.
                Me._schemaSerializationMode = value
            End Set
        End Property

        ''' <summary>
        ''' Shadows replaces the base property with one that returns the very same collection. It
        ''' only adds Hidden designer visibility, so the designer does not write the collection out.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern as Tables: it returns the base collection and hides it from
        ''' designer serialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property

        ''' <summary>
        ''' Lets the base class build the typed schema on an instance through the same InitClass the
        ''' public constructor uses, bracketed by BeginInit and EndInit. Unlike that constructor, it
        ''' attaches no SchemaChanged handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Returns a schema copy of this dataset. The base Clone copies structure, not rows, and
        ''' creates an instance of this same typed class, which is why the CType succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As System.Data.DataSet
            Dim cln As SP_TOV1 = CType(MyBase.Clone, SP_TOV1)
            ' The copy needs its own fields pointing at its own table and columns, not at this
            ' instance's.
            cln.InitVars()
            ' The mode lives in this class's own field, so it is copied to the clone explicitly.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            ' The clone comes back with its table field, the table's column fields and the schema
            ' mode all set for its own schema. Its typed properties therefore never reach into
            ' this instance.
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Together with ShouldSerializeRelations and ShouldSerializeSP_TOV, this keeps the
            ' designer from writing tables and relations into form code. InitClass builds them
            ' instead.
            Return False
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Runs when the dataset is read through XML serialization. Like the serialization
        ''' constructor, it either stages the incoming XML in a plain DataSet and merges it in, or
        ''' reads it straight into this instance. Both paths end with InitVars, so the typed fields
        ''' match whatever table now holds the name SP_TOV.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' Reset empties the dataset first. Otherwise the SP_TOV table made by the constructor
            ' would still be present, and adding the one below would fail on the duplicate table
            ' name.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Me.Reset()
                ' Unlike the serialization constructor, this staging DataSet gets rows as well as
                ' schema, in the single ReadXml call below.
                Dim ds As System.Data.DataSet = New System.Data.DataSet
                ' This plain DataSet takes both schema and rows from the reader. The rows reach
                ' this instance only through the Merge further down.
                ds.ReadXml(reader)
                ' If the incoming XML has no SP_TOV table, no typed shell is added. Any other
                ' tables arrive through the Merge as plain tables, and the SP_TOV property returns
                ' Nothing after InitVars.
                If (Not (ds.Tables("SP_TOV")) Is Nothing) Then
                    ' The typed shell is added before the Merge, so the Merge finds a table named
                    ' SP_TOV already present and fills it instead of creating an untyped table of
                    ' that name.
                    MyBase.Tables.Add(New SP_TOVDataTable(ds.Tables("SP_TOV")))
                End If
                ' Copying these settings after Reset replaces the values InitClass set in the
                ' constructor with the ones read from the XML.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' On this path this is the only step that moves rows into this instance. Until it
                ' runs, the typed shell is empty.
                Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
                ' Rebinds the table field to the shell added above, which replaced the table Reset
                ' removed, and binds that shell's column fields to the merged columns.
                Me.InitVars()
            Else
                ' Without IncludeSchema, the XML is read into the existing dataset. That dataset
                ' still holds the SP_TOV table and columns created by the constructor, so incoming
                ' rows land in that typed table.
                Me.ReadXml(reader)
                ' ReadXml can add columns found in the XML. InitVars rebinds every field by name
                ' either way.
                Me.InitVars()
            End If
        End Sub

        ''' <summary>
        ''' Produces this dataset's XML schema as an XmlSchema object by writing it into a memory
        ''' buffer and parsing it back. GetTypedDataSetSchema and GetTypedTableSchema both call it
        ''' on a fresh instance, so what they register reflects InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The whole schema is buffered in memory, so it is written out in full before any of
            ' it is parsed.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
            ' With no encoding given, the writer produces UTF-8.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinding to 0 is required. Without it the reader starts at the end of what was just
            ' written and finds no schema.
            stream.Position = 0
            ' No validation handler is passed, so a schema that fails to parse makes
            ' XmlSchema.Read throw instead of reporting a warning.
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function

        ''' <summary>
        ''' Performs a full rebind: first the dataset's table field, then the table's own column
        ''' fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Overloads Sub InitVars()
            Me.InitVars(True)
        End Sub

        ''' <summary>
        ''' Looks the table up by name rather than by position, so the field follows whichever table
        ''' currently carries the name SP_TOV.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Overloads Sub InitVars(ByVal initTable As System.Boolean)
            ' The cast throws InvalidCastException if a table named SP_TOV exists but is not an
            ' SP_TOVDataTable. A missing table gives Nothing.
            Me.tableSP_TOV = CType(MyBase.Tables("SP_TOV"), SP_TOVDataTable)
            ' With False, as on the binary constructor path, only the dataset's field is rebound.
            If (initTable = True) Then
                ' Without an SP_TOV table there are no columns to bind, and the method ends with
                ' the field set to Nothing.
                If (Not (Me.tableSP_TOV) Is Nothing) Then
                    ' This also rebinds the table's cached column fields, which the binary
                    ' constructor path skips.
                    Me.tableSP_TOV.InitVars()
                End If
            End If
        End Sub

        ''' <summary>
        ''' Sets the dataset's identity and defaults and adds one empty SP_TOVDataTable. The public
        ''' constructor and InitializeDerivedDataSet call it; the serialization constructor does
        ''' not.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            ' This name matches the XmlRoot name declared on the class.
            Me.DataSetName = "SP_TOV1"
            Me.Prefix = ""
            ' GetTypedDataSetSchema and GetTypedTableSchema read this namespace from a fresh
            ' instance, so changing it here changes the namespace both schema methods publish.
            Me.Namespace = "http://tempuri.org/SP_TOV1.xsd"
            ' None of the code here creates keys, unique constraints or relations. Enforcement
            ' therefore applies only to constraints that arrive later, for example through Merge
            ' or ReadXml.
            Me.EnforceConstraints = True
            ' This matches the field default, so the schema travels with the rows unless a caller
            ' changes the mode.
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' The table is created and added last, after the dataset settings are in place.
            Me.tableSP_TOV = New SP_TOVDataTable
            ' This is the only table InitClass adds, and adding it to Tables is what lets InitVars
            ' find it by name later.
            MyBase.Tables.Add(Me.tableSP_TOV)
        End Sub

        ''' <summary>
        ''' Follows the ShouldSerialize naming pattern for the SP_TOV property, so the designer
        ''' consults it and, with False, writes nothing for that property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function ShouldSerializeSP_TOV() As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Handles both the Tables and the Relations collections; e.Action tells an addition, a
        ''' removal and a refresh apart.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Additions are ignored. A table later added under the name SP_TOV is not picked up
            ' until InitVars is called some other way.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                ' Runs the full InitVars. After the SP_TOV table is removed the field becomes
                ' Nothing; after any other table or relation is removed the field is simply
                ' rebound to the same table.
                Me.InitVars()
            End If
        End Sub

        ''' <summary>
        ''' Named in the XmlSchemaProviderAttribute on the class, so XML serialization calls it to
        ''' describe this type. It adds the full dataset schema to the given set and returns a
        ''' complex type whose content is one wildcard element in the dataset namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A fresh instance is built on each call only to produce the schema.
            Dim ds As SP_TOV1 = New SP_TOV1
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' The full schema is registered in the set. The returned type is just a sequence
            ' holding one element from the dataset namespace that refers to it.
            xs.Add(ds.GetSchemaSerializable)
            ' The wildcard keeps its default occurrence of exactly one, matching the single
            ' dataset element.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' The namespace comes from InitClass on the fresh instance, so it matches the
            ' namespace of the schema just added to the set.
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function

        ''' <summary>
        ''' The four row events of SP_TOVDataTable share this signature.
        ''' </summary>
        Public Delegate Sub SP_TOVRowChangeEventHandler(ByVal sender As Object, ByVal e As SP_TOVRowChangeEvent)

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class SP_TOVDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable

            ''' <summary>
            ''' These cached column fields are valid only after InitClass or InitVars has run on
            ''' this instance.
            ''' </summary>
            Private columnNOMK_LS As DataColumn

            ''' <summary>
            ''' Each of these fields caches one column object from Columns, in the order InitClass
            ''' adds them. The row properties read these fields instead of looking columns up by
            ''' name on every access.
            ''' </summary>
            Private columnNAME_MED As DataColumn

            Private columnC_TRN As DataColumn

            Private columnC_MNN As DataColumn

            Private columnC_LF As DataColumn

            Private columnD_LS As DataColumn

            Private columnC_DLS As DataColumn

            Private columnN_DOZA As DataColumn

            Private columnV_LF As DataColumn

            Private columnC_VLF As DataColumn

            Private columnM_LF As DataColumn

            Private columnC_MLF As DataColumn

            Private columnN_FV As DataColumn

            Private columnNAME_FCT As DataColumn

            Private columnNAME_CNF As DataColumn

            Private columnNAME_PCK As DataColumn

            Private columnNAME_CNP As DataColumn

            Private columnCOMPL As DataColumn

            Private columnC_FARG As DataColumn

            Private columnFLAG_KEK As DataColumn

            Private columnFLAG1 As DataColumn

            Private columnFLAG2 As DataColumn

            Private columnDATE_B As DataColumn

            Private columnDATE_E As DataColumn

            Private columnMSG_TEXT As DataColumn

            Private columnC_RLP As DataColumn

            ''' <summary>
            ''' Creates an empty, fully typed table: the name is fixed to SP_TOV and InitClass adds
            ''' the 26 columns, so InitVars is not needed afterwards.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub New()
                MyBase.New()
                ' The name is set before InitClass and must stay SP_TOV, because the dataset finds
                ' the table by that name in InitVars and when reading XML.
                Me.TableName = "SP_TOV"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' Builds an empty typed shell that carries another table's settings, for the dataset's
            ''' staging paths. No columns or rows are copied from the source table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New()
                ' Both callers in the dataset look the source table up as SP_TOV, so the shell
                ' gets that name and InitVars can find it.
                Me.TableName = table.TableName
                ' Settings are copied only where they differ from the source dataset, so otherwise
                ' the new table keeps following whichever dataset it joins. table.DataSet must not
                ' be Nothing, or these comparisons throw.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two culture objects with the same
                ' name count as equal and the dataset locale is kept.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the source dataset.
                Me.Prefix = table.Prefix
                ' MinimumCapacity is a starting-size hint for row storage. Copying it affects
                ' allocation only, not which rows are accepted.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub

            ''' <summary>
            ''' Rebuilds the table from runtime serialization data. Unlike the dataset's
            ''' serialization constructor, it takes a single path with no branches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' The base constructor restores the columns, and InitVars binds the cached column
                ' fields to them.
                Me.InitVars()
            End Sub

            ''' <summary>
            ''' Returns the cached column, or Nothing if InitVars found no column of that name. The
            ''' NOMK_LS row property reads its column through here. In the order InitClass builds,
            ''' NOMK_LS is the Double column at index 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property NOMK_LSColumn() As DataColumn
                Get
                    Return Me.columnNOMK_LS
                End Get
            End Property

            ''' <summary>
            ''' NAME_MED is the String column at index 1 in InitClass order, capped at 508
            ''' characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property NAME_MEDColumn() As DataColumn
                Get
                    Return Me.columnNAME_MED
                End Get
            End Property

            ''' <summary>
            ''' C_TRN is the Double column at index 2 in InitClass order, which is the third entry
            ''' of the ItemArray in AddSP_TOVRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property C_TRNColumn() As DataColumn
                Get
                    Return Me.columnC_TRN
                End Get
            End Property

            ''' <summary>
            ''' C_MNN is the Double column at index 3 in InitClass order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property C_MNNColumn() As DataColumn
                Get
                    Return Me.columnC_MNN
                End Get
            End Property

            ''' <summary>
            ''' C_LF is the Double column at index 4 in InitClass order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property C_LFColumn() As DataColumn
                Get
                    Return Me.columnC_LF
                End Get
            End Property

            ''' <summary>
            ''' D_LS is the String column at index 5 in InitClass order. A 40-character value is
            ''' accepted and a 41-character one is refused.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property D_LSColumn() As DataColumn
                Get
                    Return Me.columnD_LS
                End Get
            End Property

            ''' <summary>
            ''' C_DLS is the Double column at index 6 in InitClass order, right after the String
            ''' column D_LS.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property C_DLSColumn() As DataColumn
                Get
                    Return Me.columnC_DLS
                End Get
            End Property

            ''' <summary>
            ''' N_DOZA is the Double column at index 7 in InitClass order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property N_DOZAColumn() As DataColumn
                Get
                    Return Me.columnN_DOZA
                End Get
            End Property

            ''' <summary>
            ''' V_LF is the Double column at index 8 in InitClass order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property V_LFColumn() As DataColumn
                Get
                    Return Me.columnV_LF
                End Get
            End Property

            ''' <summary>
            ''' C_VLF is the Double column at index 9 in InitClass order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property C_VLFColumn() As DataColumn
                Get
                    Return Me.columnC_VLF
                End Get
            End Property

            ''' <summary>
            ''' M_LF is the Double column at index 10 in InitClass order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property M_LFColumn() As DataColumn
                Get
                    Return Me.columnM_LF
                End Get
            End Property

            ''' <summary>
            ''' C_MLF is the Double column at index 11 in InitClass order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property C_MLFColumn() As DataColumn
                Get
                    Return Me.columnC_MLF
                End Get
            End Property

            ''' <summary>
            ''' N_FV is the Double column at index 12 in InitClass order, the last Double before the
            ''' run of five String columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property N_FVColumn() As DataColumn
                Get
                    Return Me.columnN_FV
                End Get
            End Property

            ''' <summary>
            ''' NAME_FCT is the String column at index 13 in InitClass order, capped at 300
            ''' characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property NAME_FCTColumn() As DataColumn
                Get
                    Return Me.columnNAME_FCT
                End Get
            End Property

            ''' <summary>
            ''' NAME_CNF is the String column at index 14 in InitClass order, capped at 50
            ''' characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property NAME_CNFColumn() As DataColumn
                Get
                    Return Me.columnNAME_CNF
                End Get
            End Property

            ''' <summary>
            ''' NAME_PCK is the String column at index 15 in InitClass order, capped at 300
            ''' characters like NAME_FCT.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property NAME_PCKColumn() As DataColumn
                Get
                    Return Me.columnNAME_PCK
                End Get
            End Property

            ''' <summary>
            ''' NAME_CNP is the String column at index 16 in InitClass order, capped at 50
            ''' characters like NAME_CNF.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property NAME_CNPColumn() As DataColumn
                Get
                    Return Me.columnNAME_CNP
                End Get
            End Property

            ''' <summary>
            ''' COMPL is the String column at index 17 in InitClass order, capped at 340 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property COMPLColumn() As DataColumn
                Get
                    Return Me.columnCOMPL
                End Get
            End Property

            ''' <summary>
            ''' C_FARG is the Double column at index 18 in InitClass order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property C_FARGColumn() As DataColumn
                Get
                    Return Me.columnC_FARG
                End Get
            End Property

            ''' <summary>
            ''' FLAG_KEK is the Double column at index 19 in InitClass order. Any Double is stored,
            ''' not just whole numbers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property FLAG_KEKColumn() As DataColumn
                Get
                    Return Me.columnFLAG_KEK
                End Get
            End Property

            ''' <summary>
            ''' FLAG1 is the Double column at index 20 in InitClass order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property FLAG1Column() As DataColumn
                Get
                    Return Me.columnFLAG1
                End Get
            End Property

            ''' <summary>
            ''' FLAG2 is the Double column at index 21 in InitClass order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property FLAG2Column() As DataColumn
                Get
                    Return Me.columnFLAG2
                End Get
            End Property

            ''' <summary>
            ''' DATE_B is the DateTime column at index 22 in InitClass order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property DATE_BColumn() As DataColumn
                Get
                    Return Me.columnDATE_B
                End Get
            End Property

            ''' <summary>
            ''' DATE_E is the DateTime column at index 23 in InitClass order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property DATE_EColumn() As DataColumn
                Get
                    Return Me.columnDATE_E
                End Get
            End Property

            ''' <summary>
            ''' MSG_TEXT is the String column at index 24 in InitClass order, capped at 200
            ''' characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property MSG_TEXTColumn() As DataColumn
                Get
                    Return Me.columnMSG_TEXT
                End Get
            End Property

            ''' <summary>
            ''' C_RLP is the Double column at index 25 in InitClass order, the last entry of the
            ''' ItemArray in AddSP_TOVRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property C_RLPColumn() As DataColumn
                Get
                    Return Me.columnC_RLP
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count equals Rows.Count, so rows marked Deleted but not yet accepted are
                    ' included.
                    Return Me.Rows.Count
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SP_TOVRow
                Get
                    ' The index is positional within Rows; one outside 0 to Count - 1 throws.
                    Return CType(Me.Rows(index), SP_TOVRow)
                End Get
            End Property

            ''' <summary>
            ''' Raised by OnRowChanging after the base handler, with the row cast to SP_TOVRow and
            ''' the action passed through unchanged.
            ''' </summary>
            Public Event SP_TOVRowChanging As SP_TOVRowChangeEventHandler

            ''' <summary>
            ''' Raised by OnRowChanged once the change has been applied to the row.
            ''' </summary>
            Public Event SP_TOVRowChanged As SP_TOVRowChangeEventHandler

            ''' <summary>
            ''' Raised by OnRowDeleting while the row still holds its values.
            ''' </summary>
            Public Event SP_TOVRowDeleting As SP_TOVRowChangeEventHandler

            ''' <summary>
            ''' Raised by OnRowDeleted after the row is marked Deleted. Reading its current values
            ''' through the typed properties then fails.
            ''' </summary>
            Public Event SP_TOVRowDeleted As SP_TOVRowChangeEventHandler

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Overloads Sub AddSP_TOVRow(ByVal row As SP_TOVRow)
                ' The row has to come from NewSP_TOVRow on this same table and must not already be
                ' attached. A row owned by another table is refused with an exception.
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Creates, fills and attaches a row in one call and returns the attached row. Through
            ''' Rows.Add it raises SP_TOVRowChanging and SP_TOVRowChanged with the Add action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Overloads Function AddSP_TOVRow(ByVal NOMK_LS As Double, ByVal NAME_MED As String, ByVal C_TRN As Double, ByVal C_MNN As Double, ByVal C_LF As Double, ByVal D_LS As String, ByVal C_DLS As Double, ByVal N_DOZA As Double, ByVal V_LF As Double, ByVal C_VLF As Double, ByVal M_LF As Double, ByVal C_MLF As Double, ByVal N_FV As Double, ByVal NAME_FCT As String, ByVal NAME_CNF As String, ByVal NAME_PCK As String, ByVal NAME_CNP As String, ByVal COMPL As String, ByVal C_FARG As Double, ByVal FLAG_KEK As Double, ByVal FLAG1 As Double, ByVal FLAG2 As Double, ByVal DATE_B As Date, ByVal DATE_E As Date, ByVal MSG_TEXT As String, ByVal C_RLP As Double) As SP_TOVRow
                ' NewRow goes through NewRowFromBuilder, so the cast holds. The row stays detached
                ' and invisible to Rows until the Add below.
                Dim rowSP_TOVRow As SP_TOVRow = CType(Me.NewRow, SP_TOVRow)
                ' The array positions must follow the column order set in InitClass, since
                ' ItemArray assigns by index. For example, the sixth argument, D_LS, lands in
                ' column index 5. Reordering either list shifts values into the wrong columns, or
                ' fails the conversion where a string meets a Double column. This overload cannot
                ' store DBNull; for a missing value, use NewSP_TOVRow and the matching SetXxxNull
                ' method.
                rowSP_TOVRow.ItemArray = New Object() {NOMK_LS, NAME_MED, C_TRN, C_MNN, C_LF, D_LS, C_DLS, N_DOZA, V_LF, C_VLF, M_LF, C_MLF, N_FV, NAME_FCT, NAME_CNF, NAME_PCK, NAME_CNP, COMPL, C_FARG, FLAG_KEK, FLAG1, FLAG2, DATE_B, DATE_E, MSG_TEXT, C_RLP}
                ' If the ItemArray assignment above throws, this line is never reached and the
                ' table is left unchanged.
                Me.Rows.Add(rowSP_TOVRow)
                ' The returned row is the attached one, so later changes to it are changes to the
                ' table.
                Return rowSP_TOVRow
            End Function

            ''' <summary>
            ''' A For Each over the table goes through Rows, so it visits every row in the
            ''' collection, including Deleted ones. Each item can be typed as SP_TOVRow, since every
            ''' row here is one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function

            ''' <summary>
            ''' The base Clone copies columns and settings but not rows, and it creates the copy
            ''' through CreateInstance, which is why the cast to SP_TOVDataTable holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Overrides Function Clone() As DataTable
                Dim cln As SP_TOVDataTable = CType(MyBase.Clone, SP_TOVDataTable)
                ' The cloned table has its own columns, and InitVars binds the clone's fields to
                ' those instead of this table's.
                cln.InitVars()
                Return cln
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a blank instance, as in Clone, so
                ' copies stay typed.
                Return New SP_TOVDataTable
            End Function

            ''' <summary>
            ''' Rebinds all 26 fields by name. It runs after deserialization, after Clone and from
            ''' the dataset's InitVars, when the column objects can differ from those InitClass
            ''' created.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Friend Sub InitVars()
                ' Lookup is by name. A column that is absent leaves its field Nothing, and the
                ' typed row property for that column then fails.
                Me.columnNOMK_LS = MyBase.Columns("NOMK_LS")
                Me.columnNAME_MED = MyBase.Columns("NAME_MED")
                Me.columnC_TRN = MyBase.Columns("C_TRN")
                Me.columnC_MNN = MyBase.Columns("C_MNN")
                Me.columnC_LF = MyBase.Columns("C_LF")
                Me.columnD_LS = MyBase.Columns("D_LS")
                Me.columnC_DLS = MyBase.Columns("C_DLS")
                Me.columnN_DOZA = MyBase.Columns("N_DOZA")
                Me.columnV_LF = MyBase.Columns("V_LF")
                Me.columnC_VLF = MyBase.Columns("C_VLF")
                Me.columnM_LF = MyBase.Columns("M_LF")
                Me.columnC_MLF = MyBase.Columns("C_MLF")
                Me.columnN_FV = MyBase.Columns("N_FV")
                Me.columnNAME_FCT = MyBase.Columns("NAME_FCT")
                Me.columnNAME_CNF = MyBase.Columns("NAME_CNF")
                Me.columnNAME_PCK = MyBase.Columns("NAME_PCK")
                Me.columnNAME_CNP = MyBase.Columns("NAME_CNP")
                Me.columnCOMPL = MyBase.Columns("COMPL")
                Me.columnC_FARG = MyBase.Columns("C_FARG")
                Me.columnFLAG_KEK = MyBase.Columns("FLAG_KEK")
                Me.columnFLAG1 = MyBase.Columns("FLAG1")
                Me.columnFLAG2 = MyBase.Columns("FLAG2")
                Me.columnDATE_B = MyBase.Columns("DATE_B")
                Me.columnDATE_E = MyBase.Columns("DATE_E")
                Me.columnMSG_TEXT = MyBase.Columns("MSG_TEXT")
                Me.columnC_RLP = MyBase.Columns("C_RLP")
            End Sub

            ''' <summary>
            ''' Creates the 26 columns, adds them, then sets string lengths. Each column gets
            ''' Nothing as its expression, so it stores values instead of computing them.
            ''' MappingType.Element makes XML output write each value as a child element of the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Private Sub InitClass()
                ' This order defines the column indexes that AddSP_TOVRow relies on.
                Me.columnNOMK_LS = New DataColumn("NOMK_LS", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                ' Adding the column fixes its index and makes it findable by name for InitVars.
                MyBase.Columns.Add(Me.columnNOMK_LS)
                Me.columnNAME_MED = New DataColumn("NAME_MED", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_MED)
                Me.columnC_TRN = New DataColumn("C_TRN", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_TRN)
                Me.columnC_MNN = New DataColumn("C_MNN", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_MNN)
                Me.columnC_LF = New DataColumn("C_LF", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_LF)
                ' D_LS is a String column among Doubles, which is why AddSP_TOVRow takes its sixth
                ' argument as a String.
                Me.columnD_LS = New DataColumn("D_LS", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnD_LS)
                Me.columnC_DLS = New DataColumn("C_DLS", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_DLS)
                Me.columnN_DOZA = New DataColumn("N_DOZA", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_DOZA)
                Me.columnV_LF = New DataColumn("V_LF", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnV_LF)
                Me.columnC_VLF = New DataColumn("C_VLF", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_VLF)
                Me.columnM_LF = New DataColumn("M_LF", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnM_LF)
                Me.columnC_MLF = New DataColumn("C_MLF", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_MLF)
                Me.columnN_FV = New DataColumn("N_FV", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_FV)
                ' NAME_FCT through COMPL form a run of five String columns at indexes 13 to 17,
                ' all with the length limits set below.
                Me.columnNAME_FCT = New DataColumn("NAME_FCT", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_FCT)
                Me.columnNAME_CNF = New DataColumn("NAME_CNF", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_CNF)
                Me.columnNAME_PCK = New DataColumn("NAME_PCK", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_PCK)
                Me.columnNAME_CNP = New DataColumn("NAME_CNP", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_CNP)
                Me.columnCOMPL = New DataColumn("COMPL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOMPL)
                ' C_FARG, FLAG_KEK, FLAG1 and FLAG2 are plain Double columns; nothing here limits
                ' any of them to particular values.
                Me.columnC_FARG = New DataColumn("C_FARG", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_FARG)
                Me.columnFLAG_KEK = New DataColumn("FLAG_KEK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFLAG_KEK)
                Me.columnFLAG1 = New DataColumn("FLAG1", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFLAG1)
                Me.columnFLAG2 = New DataColumn("FLAG2", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFLAG2)
                ' DATE_B and DATE_E are the only DateTime columns, at indexes 22 and 23.
                Me.columnDATE_B = New DataColumn("DATE_B", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_B)
                Me.columnDATE_E = New DataColumn("DATE_E", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_E)
                Me.columnMSG_TEXT = New DataColumn("MSG_TEXT", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMSG_TEXT)
                ' C_RLP is the last column, at index 25, so the ItemArray in AddSP_TOVRow has 26
                ' entries.
                Me.columnC_RLP = New DataColumn("C_RLP", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_RLP)
                ' Lengths are checked on assignment. A 509-character NAME_MED or a 41-character
                ' D_LS is rejected with an exception instead of being truncated. Numeric and date
                ' columns carry no such limit.
                Me.columnNAME_MED.MaxLength = 508
                Me.columnD_LS.MaxLength = 40
                ' NAME_FCT and NAME_PCK both take up to 300 characters.
                Me.columnNAME_FCT.MaxLength = 300
                ' NAME_CNF and NAME_CNP share the smallest limit: 50 characters fit and 51 are
                ' refused.
                Me.columnNAME_CNF.MaxLength = 50
                Me.columnNAME_PCK.MaxLength = 300
                Me.columnNAME_CNP.MaxLength = 50
                ' COMPL allows 340 characters, more than NAME_FCT or NAME_PCK.
                Me.columnCOMPL.MaxLength = 340
                ' MSG_TEXT allows 200 characters; a 201-character message fails on assignment.
                Me.columnMSG_TEXT.MaxLength = 200
            End Sub

            ''' <summary>
            ''' The new row has no values set. Every column holds DBNull until assigned, since
            ''' InitClass sets no defaults, and the row stays detached until it is passed to
            ''' AddSP_TOVRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function NewSP_TOVRow() As SP_TOVRow
                Return CType(Me.NewRow, SP_TOVRow)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row of this table is therefore an SP_TOVRow. That is what lets the casts
                ' in Item, NewSP_TOVRow and the row events succeed.
                Return New SP_TOVRow(builder)
            End Function

            ''' <summary>
            ''' Tells the base class which row type this table holds, so typed row arrays it creates
            ''' for this table, such as Select results, use SP_TOVRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(SP_TOVRow)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers see the change
                ' before SP_TOVRowChanged subscribers do.
                MyBase.OnRowChanged(e)
                RaiseEvent SP_TOVRowChanged(Me, New SP_TOVRowChangeEvent(CType(e.Row, SP_TOVRow), e.Action))
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' An exception thrown by a subscriber here propagates out of the assignment that
                ' caused the change.
                MyBase.OnRowChanging(e)
                RaiseEvent SP_TOVRowChanging(Me, New SP_TOVRowChangeEvent(CType(e.Row, SP_TOVRow), e.Action))
            End Sub

            ''' <summary>
            ''' Like the other three overrides, this runs the base handler first, so
            ''' SP_TOVRowDeleted subscribers come after plain RowDeleted subscribers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent SP_TOVRowDeleted(Me, New SP_TOVRowChangeEvent(CType(e.Row, SP_TOVRow), e.Action))
            End Sub

            ''' <summary>
            ''' The base and typed deleting events both fire before the row's state changes, so
            ''' subscribers can still read its values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent SP_TOVRowDeleting(Me, New SP_TOVRowChangeEvent(CType(e.Row, SP_TOVRow), e.Action))
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
              Public Sub RemoveSP_TOVRow(ByVal row As SP_TOVRow)
                ' Rows.Remove drops the row outright instead of marking it Deleted, so the removal
                ' leaves no pending change behind for a later update.
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Describes a serialized SP_TOVDataTable for XML serialization and is named in the
            ''' XmlSchemaProviderAttribute on the class. It registers the schema of a whole fresh
            ''' SP_TOV1 dataset in the given set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
              Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned type describes a serialized table as any number of schema elements
                ' followed by exactly one diffgram element.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' The fresh dataset supplies both the schema added to the set and the namespace
                ' used for the fixed attribute below.
                Dim ds As SP_TOV1 = New SP_TOV1
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                ' The first wildcard takes the table's XML schema elements, zero or more,
                ' validated laxly.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A MinOccurs of zero lets the schema elements be left out entirely.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model expresses an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only where a declaration for it is
                ' known, and skips the rest.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element must follow the schema elements.
                any2.MinOccurs = New Decimal(1)
                ' The diffgram wildcard is processed laxly as well, and its MaxOccurs stays at the
                ' default of one.
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                ' Two fixed-value attributes tag the type. A document that gives different values
                ' for them does not match the type.
                attribute1.Name = "namespace"
                ' The fixed values tie the described type to this dataset's namespace and to the
                ' class name SP_TOVDataTable. Renaming the class requires changing the literal
                ' below.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SP_TOVDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class SP_TOVRow
            Inherits DataRow

            ''' <summary>
            ''' The owning table is cached once per row. All typed properties read their column
            ''' objects through it.
            ''' </summary>
            Private tableSP_TOV As SP_TOVDataTable

            ''' <summary>
            ''' Rows are made only through the table's NewRowFromBuilder. The constructor is Friend,
            ''' so code outside the assembly cannot create one directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The row is always created by this table's NewRowFromBuilder, so the cast holds.
                Me.tableSP_TOV = CType(Me.Table, SP_TOVDataTable)
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property NOMK_LS() As Double
                Get
                    Try
                        ' The column is typed Double, so the stored value is either a Double or
                        ' DBNull, and a failed cast here means DBNull. Call IsNOMK_LSNull first
                        ' when the value may be missing. Every getter in this class follows the
                        ' same pattern.
                        Return CType(Me(Me.tableSP_TOV.NOMK_LSColumn), System.Double)
                    Catch e As InvalidCastException
                        ' The original InvalidCastException is kept as the inner exception, and
                        ' the message names both the column and the table.
                        Throw New StrongTypingException("The value for column 'NOMK_LS' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    ' A Double cannot carry a null, so clearing the value needs SetNOMK_LSNull
                    ' rather than this setter. The same holds for the other Double and Date
                    ' properties.
                    Me(Me.tableSP_TOV.NOMK_LSColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property NAME_MED() As String
                Get
                    Try
                        ' For String columns, only DBNull triggers the exception. An empty string
                        ' reads back normally.
                        Return CType(Me(Me.tableSP_TOV.NAME_MEDColumn), System.String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAME_MED' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' A value of up to 508 characters is accepted; one longer than that is refused
                    ' on assignment.
                    Me(Me.tableSP_TOV.NAME_MEDColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property C_TRN() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.C_TRNColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_TRN' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    ' Any Double is stored as a value, including Double.NaN, so IsC_TRNNull stays
                    ' False after such an assignment.
                    Me(Me.tableSP_TOV.C_TRNColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property C_MNN() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.C_MNNColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_MNN' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.C_MNNColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property C_LF() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.C_LFColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_LF' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.C_LFColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property D_LS() As String
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.D_LSColumn), System.String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'D_LS' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' D_LS takes at most 40 characters, so a 41-character string is refused here.
                    Me(Me.tableSP_TOV.D_LSColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property C_DLS() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.C_DLSColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_DLS' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.C_DLSColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property N_DOZA() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.N_DOZAColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_DOZA' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.N_DOZAColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property V_LF() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.V_LFColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'V_LF' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.V_LFColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property C_VLF() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.C_VLFColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_VLF' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.C_VLFColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property M_LF() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.M_LFColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'M_LF' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.M_LFColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property C_MLF() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.C_MLFColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_MLF' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.C_MLFColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property N_FV() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.N_FVColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_FV' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.N_FVColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property NAME_FCT() As String
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.NAME_FCTColumn), System.String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAME_FCT' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' NAME_FCT takes up to 300 characters.
                    Me(Me.tableSP_TOV.NAME_FCTColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property NAME_CNF() As String
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.NAME_CNFColumn), System.String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAME_CNF' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' NAME_CNF takes up to 50 characters, so a 51-character string is refused
                    ' here.
                    Me(Me.tableSP_TOV.NAME_CNFColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property NAME_PCK() As String
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.NAME_PCKColumn), System.String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAME_PCK' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableSP_TOV.NAME_PCKColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property NAME_CNP() As String
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.NAME_CNPColumn), System.String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAME_CNP' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableSP_TOV.NAME_CNPColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property COMPL() As String
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.COMPLColumn), System.String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'COMPL' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' COMPL takes up to 340 characters.
                    Me(Me.tableSP_TOV.COMPLColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property C_FARG() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.C_FARGColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_FARG' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.C_FARGColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property FLAG_KEK() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.FLAG_KEKColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FLAG_KEK' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.FLAG_KEKColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property FLAG1() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.FLAG1Column), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FLAG1' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    ' Any Double is stored, for example 2.5; nothing limits FLAG1 to particular
                    ' values.
                    Me(Me.tableSP_TOV.FLAG1Column) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property FLAG2() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.FLAG2Column), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FLAG2' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.FLAG2Column) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property DATE_B() As Date
                Get
                    Try
                        ' Nothing here requires DATE_E to fall on or after DATE_B.
                        Return CType(Me(Me.tableSP_TOV.DATE_BColumn), System.DateTime)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_B' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Date)
                    ' Any Date counts as a value, including Date.MinValue, so IsDATE_BNull stays
                    ' False after this setter runs.
                    Me(Me.tableSP_TOV.DATE_BColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property DATE_E() As Date
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.DATE_EColumn), System.DateTime)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_E' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Date)
                    Me(Me.tableSP_TOV.DATE_EColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property MSG_TEXT() As String
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.MSG_TEXTColumn), System.String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MSG_TEXT' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' MSG_TEXT takes up to 200 characters.
                    Me(Me.tableSP_TOV.MSG_TEXTColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property C_RLP() As Double
                Get
                    Try
                        Return CType(Me(Me.tableSP_TOV.C_RLPColumn), System.Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_RLP' in table 'SP_TOV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableSP_TOV.C_RLPColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsNOMK_LSNull() As Boolean
                ' Checks the current value through the cached column. A True result means the
                ' NOMK_LS getter would throw StrongTypingException.
                Return Me.IsNull(Me.tableSP_TOV.NOMK_LSColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetNOMK_LSNull()
                ' Writing DBNull raises the same changing and changed events as any other
                ' assignment.
                Me(Me.tableSP_TOV.NOMK_LSColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsNAME_MEDNull() As Boolean
                ' An empty string is not null; only DBNull makes this return True.
                Return Me.IsNull(Me.tableSP_TOV.NAME_MEDColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetNAME_MEDNull()
                Me(Me.tableSP_TOV.NAME_MEDColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsC_TRNNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.C_TRNColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetC_TRNNull()
                ' After this, IsC_TRNNull returns True and the C_TRN getter throws
                ' StrongTypingException until a new value is set.
                Me(Me.tableSP_TOV.C_TRNColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsC_MNNNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.C_MNNColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetC_MNNNull()
                Me(Me.tableSP_TOV.C_MNNColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsC_LFNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.C_LFColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetC_LFNull()
                Me(Me.tableSP_TOV.C_LFColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsD_LSNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.D_LSColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetD_LSNull()
                Me(Me.tableSP_TOV.D_LSColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsC_DLSNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.C_DLSColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetC_DLSNull()
                Me(Me.tableSP_TOV.C_DLSColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsN_DOZANull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.N_DOZAColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetN_DOZANull()
                Me(Me.tableSP_TOV.N_DOZAColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsV_LFNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.V_LFColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetV_LFNull()
                Me(Me.tableSP_TOV.V_LFColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsC_VLFNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.C_VLFColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetC_VLFNull()
                Me(Me.tableSP_TOV.C_VLFColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsM_LFNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.M_LFColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetM_LFNull()
                Me(Me.tableSP_TOV.M_LFColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsC_MLFNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.C_MLFColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetC_MLFNull()
                Me(Me.tableSP_TOV.C_MLFColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsN_FVNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.N_FVColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetN_FVNull()
                Me(Me.tableSP_TOV.N_FVColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsNAME_FCTNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.NAME_FCTColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetNAME_FCTNull()
                Me(Me.tableSP_TOV.NAME_FCTColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsNAME_CNFNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.NAME_CNFColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetNAME_CNFNull()
                Me(Me.tableSP_TOV.NAME_CNFColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsNAME_PCKNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.NAME_PCKColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetNAME_PCKNull()
                Me(Me.tableSP_TOV.NAME_PCKColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsNAME_CNPNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.NAME_CNPColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetNAME_CNPNull()
                Me(Me.tableSP_TOV.NAME_CNPColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsCOMPLNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.COMPLColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetCOMPLNull()
                Me(Me.tableSP_TOV.COMPLColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsC_FARGNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.C_FARGColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetC_FARGNull()
                Me(Me.tableSP_TOV.C_FARGColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsFLAG_KEKNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.FLAG_KEKColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetFLAG_KEKNull()
                Me(Me.tableSP_TOV.FLAG_KEKColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsFLAG1Null() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.FLAG1Column)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetFLAG1Null()
                Me(Me.tableSP_TOV.FLAG1Column) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsFLAG2Null() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.FLAG2Column)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetFLAG2Null()
                Me(Me.tableSP_TOV.FLAG2Column) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsDATE_BNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.DATE_BColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetDATE_BNull()
                ' This is the only way to clear DATE_B, since the Date setter always stores a
                ' value.
                Me(Me.tableSP_TOV.DATE_BColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsDATE_ENull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.DATE_EColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetDATE_ENull()
                Me(Me.tableSP_TOV.DATE_EColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsMSG_TEXTNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.MSG_TEXTColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetMSG_TEXTNull()
                Me(Me.tableSP_TOV.MSG_TEXTColumn) = System.Convert.DBNull
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Function IsC_RLPNull() As Boolean
                Return Me.IsNull(Me.tableSP_TOV.C_RLPColumn)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub SetC_RLPNull()
                Me(Me.tableSP_TOV.C_RLPColumn) = System.Convert.DBNull
            End Sub
        End Class

        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class SP_TOVRowChangeEvent
            Inherits EventArgs

            ''' <summary>
            ''' The row held here is the same object stored in the table, so changes made through it
            ''' affect the table directly.
            ''' </summary>
            Private eventRow As SP_TOVRow

            ''' <summary>
            ''' Holds the action the table overrides passed on, such as Add, Change or Delete.
            ''' </summary>
            Private eventAction As DataRowAction

            ''' <summary>
            ''' Stores both arguments as given, with no checks on either.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Sub New(ByVal row As SP_TOVRow, ByVal action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property Row() As SP_TOVRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
