' Holds two in-memory tables inside a strongly typed DataSet: APT_RP_L with 33 columns and
' APT_RP_P with 16. It adds typed columns, typed rows, typed row events and hooks for binary and
' XML serialization. APT_RP1 owns both tables and caches a field for each; each table caches its
' DataColumn objects, and each row caches its owning table to reach those columns. A new instance
' builds its schema through InitClass, while deserialization, cloning and XML reading first
' restore or rebuild tables and then call InitVars to rebind every cached field. Both tables key
' their rows on a non-null Long ID primary key, no relation joins them, and row getters turn a
' DBNull cell into a StrongTypingException unless callers check the IsXxxNull methods first.
Namespace localhost18
    
    ''' <summary>
    ''' XmlSchemaProvider makes XML serialization ask GetTypedDataSetSchema for this type's schema
    ''' instead of reflecting over its members, and XmlRoot names the element that wraps the whole
    ''' data set. Serializable pairs with the protected SerializationInfo constructor below for
    ''' binary formatting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("APT_RP1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class APT_RP1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached reference to the APT_RP_L table held in MyBase.Tables. InitClass assigns it for a
        ''' new instance, InitVars re-reads it by name, and it becomes Nothing once that table is
        ''' removed from the collection.
        ''' </summary>
        Private tableAPT_RP_L As APT_RP_LDataTable
        
        ''' <summary>
        ''' Cached reference to the APT_RP_P table, kept in step with MyBase.Tables by the same
        ''' InitClass and InitVars calls as the APT_RP_L field.
        ''' </summary>
        Private tableAPT_RP_P As APT_RP_PDataTable
        
        ''' <summary>
        ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema,
        ''' InitClass sets it again, and Clone copies it explicitly onto the new instance.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds a fresh, empty data set. InitClass creates both tables between BeginInit and
        ''' EndInit. After that, the SchemaChanged handler is attached to the Tables and Relations
        ''' collections so that removing a table later re-runs InitVars. Because the handler is
        ''' attached after InitClass, the two Tables.Add calls made there never reach it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            ' One delegate instance serves both collections, because SchemaChanged only looks at
            ' the event's Action and not at which collection sent it.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base call passes False so the base does not build the
        ''' schema itself. The body then takes one of three paths: a binary payload, an XML payload
        ''' that includes its schema, or an XML payload without one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' Binary payload: the base has already restored the typed tables, and their own
            ' serialization constructors ran InitVars. So InitVars(False) only re-points the two
            ' table fields and skips re-resolving columns. The handler is attached and the method
            ' returns before any XML handling.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' XML payload: the schema travels as a string under the key XmlSchema. It is applied
            ' before the rows, which GetSerializationData loads at the end.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' IncludeSchema path: the schema string is parsed into a plain scratch DataSet. Each
            ' table found there by name gets an empty typed wrapper that copies its table-level
            ' settings. A table name absent from the payload is skipped, so its field stays
            ' Nothing after InitVars.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("APT_RP_L")) Is Nothing) Then
                    MyBase.Tables.Add(New APT_RP_LDataTable(ds.Tables("APT_RP_L")))
                End If
                If (Not (ds.Tables("APT_RP_P")) Is Nothing) Then
                    MyBase.Tables.Add(New APT_RP_PDataTable(ds.Tables("APT_RP_P")))
                End If
                ' These data-set-level settings come from the payload, not from InitClass, which
                ' this path never calls. The restored name, prefix, namespace, locale, case
                ' sensitivity and constraint flag therefore match what was written.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' The typed wrappers were created without columns. Merging the scratch set with
                ' MissingSchemaAction.Add adds the payload's columns and constraints into the
                ' same-named typed tables, and PreserveChanges False takes incoming values.
                ' InitVars then binds the cached table and column fields to the merged result.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' ExcludeSchema path: the schema string is read straight into this instance,
                ' without the scratch DataSet and merge.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Rows are loaded only after a schema exists on every path, so the serialized values
            ' have columns to land in.
            Me.GetSerializationData(info, context)
            ' The handler is attached last, so tables added while restoring never reach
            ' SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Typed access to the APT_RP_L table. Browsable False hides it from property grids, and
        ''' Content visibility points designer serialization at the table's contents rather than the
        ''' reference. It returns the cached field, so it is Nothing when a payload lacked this
        ''' table or after the table was removed from Tables.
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
        ''' Typed access to the APT_RP_P table. It reads the cached field rather than looking up
        ''' Tables by name, so it reflects the most recent InitClass or InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property APT_RP_P() As APT_RP_PDataTable
            Get
                Return Me.tableAPT_RP_P
            End Get
        End Property
        
        ''' <summary>
        ''' Overrides the base property with the local field, so the mode set in InitClass and
        ''' copied by Clone is the one reported. Browsable True with Visible visibility lets it be
        ''' edited and persisted at design time. The reading side checks the mode through
        ''' DetermineSchemaSerializationMode in the deserialization constructor and in
        ''' ReadXmlSerializable.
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
        ''' Shadows the base Tables only to mark it Hidden for designer serialization. It returns
        ''' the very same collection, so adding or removing tables through it still fires the
        ''' SchemaChanged handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Shadows Relations for the same designer reason as Tables. InitClass defines no relation,
        ''' so this collection starts empty and nothing cascades between the two tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Base hook that builds the typed schema on this instance. It reruns InitClass between
        ''' BeginInit and EndInit, which adds both tables and resets the data set properties. It
        ''' does not attach the SchemaChanged handler a second time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Returns a schema-only copy typed as APT_RP1. After the base copy, InitVars points the
        ''' clone's table and column fields at the clone's own tables, so its typed properties work
        ''' on those. The serialization mode is then copied from the source.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            Dim cln As APT_RP1 = CType(MyBase.Clone,APT_RP1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False keeps design-time code serialization from writing out the Tables
        ''' collection, because InitClass recreates both tables whenever an instance is constructed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Relations are skipped for the same reason as Tables, and InitClass defines none anyway.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reads the data set when it is deserialized through IXmlSerializable.
        ''' DetermineSchemaSerializationMode inspects the reader to tell whether an inline schema
        ''' comes before the data.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset drops the existing tables. Their removal fires SchemaChanged, so both
                ' table fields are Nothing until the InitVars at the end. The whole XML, schema
                ' and rows together, is then loaded into a scratch DataSet and rebuilt the same
                ' way as the IncludeSchema branch of the deserialization constructor.
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("APT_RP_L")) Is Nothing) Then
                    MyBase.Tables.Add(New APT_RP_LDataTable(ds.Tables("APT_RP_L")))
                End If
                If (Not (ds.Tables("APT_RP_P")) Is Nothing) Then
                    MyBase.Tables.Add(New APT_RP_PDataTable(ds.Tables("APT_RP_P")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Here Merge brings over the rows as well as the missing columns, because the
                ' scratch set was filled by ReadXml. No separate data-loading call follows, unlike
                ' the constructor.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' With no inline schema, the XML is read into the tables and columns that
                ' InitClass already built, and then the fields are rebound.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces this data set's schema as an XmlSchema object. WriteXmlSchema writes into a
        ''' memory stream, the stream is rewound, and XmlSchema.Read parses it. Without setting
        ''' Position back to 0, the reader would start after the written bytes and find nothing. The
        ''' Nothing validation handler means schema errors are thrown instead of reported.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Parameterless form used after cloning, XML reading and table removal. It rebinds the
        ''' table fields and also each table's column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Looks up each table by name in MyBase.Tables and casts it to its typed class. A missing
        ''' table gives Nothing, and the guard then skips its column rebinding; a same-named plain
        ''' DataTable would make the cast throw InvalidCastException. With initTable False only the
        ''' table fields change, which the binary path relies on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableAPT_RP_L = CType(MyBase.Tables("APT_RP_L"),APT_RP_LDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAPT_RP_L) Is Nothing) Then
                    Me.tableAPT_RP_L.InitVars
                End If
            End If
            Me.tableAPT_RP_P = CType(MyBase.Tables("APT_RP_P"),APT_RP_PDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAPT_RP_P) Is Nothing) Then
                    Me.tableAPT_RP_P.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Defines the schema of a new instance: data set name, empty prefix, XML namespace,
        ''' constraint enforcement on, schema included in serialization, then the two tables.
        ''' APT_RP_L is added first, so it sits at index 0 of Tables and APT_RP_P at index 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "APT_RP1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/APT_RP1.xsd"
            ' With EnforceConstraints True, each table's ID primary key is checked as rows are
            ' added or changed. For example, a second APT_RP_L row with ID 7 is rejected with
            ' ConstraintException.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableAPT_RP_L = New APT_RP_LDataTable()
            MyBase.Tables.Add(Me.tableAPT_RP_L)
            Me.tableAPT_RP_P = New APT_RP_PDataTable()
            MyBase.Tables.Add(Me.tableAPT_RP_P)
        End Sub
        
        ''' <summary>
        ''' Private ShouldSerialize method for the APT_RP_L property. Returning False tells
        ''' design-time serialization not to persist it, which matches ShouldSerializeTables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeAPT_RP_L() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Private ShouldSerialize method for the APT_RP_P property, returning False for the same
        ''' reason as the APT_RP_L one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeAPT_RP_P() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Only Remove actions trigger a rebind, which clears the field of the removed table. Add
        ''' and Refresh are ignored, so a table added by hand under one of these names is not picked
        ''' up until InitVars runs for another reason. Example: Tables.Remove("APT_RP_P") leaves
        ''' APT_RP_P returning Nothing, while APT_RP_L is looked up again and keeps working.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider named in the class attribute. It creates a throwaway APT_RP1 just to
        ''' obtain its schema and adds that schema to the caller's set. It then describes the type
        ''' as a sequence holding a single wildcard element restricted to the data set's namespace,
        ''' instead of listing the tables' elements.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As APT_RP1 = New APT_RP1()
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
        ''' Handler signature shared by the four APT_RP_L row events. The argument carries the row
        ''' already cast to APT_RP_LRow together with the DataRowAction.
        ''' </summary>
        Public Delegate Sub APT_RP_LRowChangeEventHandler(ByVal sender As Object, ByVal e As APT_RP_LRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature shared by the four APT_RP_P row events, with APT_RP_PRow as the typed
        ''' row.
        ''' </summary>
        Public Delegate Sub APT_RP_PRowChangeEventHandler(ByVal sender As Object, ByVal e As APT_RP_PRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class APT_RP_LDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields start as Nothing. InitClass creates and assigns them for a new table,
            ''' and InitVars re-reads them by name after cloning, deserialization or merging. Every
            ''' typed accessor in APT_RP_LRow goes through these fields, so they must match the
            ''' current Columns.
            ''' </summary>
            Private columnID As System.Data.DataColumn
            
            Private columnID_REESTR As System.Data.DataColumn
            
            Private columnSS As System.Data.DataColumn
            
            Private columnOKATO_REG As System.Data.DataColumn
            
            Private columnC_OGRN As System.Data.DataColumn
            
            Private columnMCOD As System.Data.DataColumn
            
            Private columnPCOD As System.Data.DataColumn
            
            Private columnDS As System.Data.DataColumn
            
            Private columnSN_LR As System.Data.DataColumn
            
            Private columnDATE_VR As System.Data.DataColumn
            
            Private columnC_FINL As System.Data.DataColumn
            
            Private columnPR_LR As System.Data.DataColumn
            
            Private columnA_COD As System.Data.DataColumn
            
            Private columnNOMK_LS As System.Data.DataColumn
            
            Private columnKO_ALL As System.Data.DataColumn
            
            Private columnDOZ_ME As System.Data.DataColumn
            
            Private columnC_PFS As System.Data.DataColumn
            
            Private columnDATE_OBR As System.Data.DataColumn
            
            Private columnDATE_OTP As System.Data.DataColumn
            
            Private columnSL_ALL As System.Data.DataColumn
            
            Private columnTYPE_SCHET As System.Data.DataColumn
            
            Private columnFO_OGRN As System.Data.DataColumn
            
            Private columnP_KEK As System.Data.DataColumn
            
            Private columnD_TYPE As System.Data.DataColumn
            
            ''' <summary>
            ''' GUID is held as a String column limited to 100 characters, not as a System.Guid
            ''' value.
            ''' </summary>
            Private columnGUID As System.Data.DataColumn
            
            Private columnERR_TYPE As System.Data.DataColumn
            
            Private columnERR1_TYPE As System.Data.DataColumn
            
            Private columnERR2_TYPE As System.Data.DataColumn
            
            Private columnMSG_OTKAZ As System.Data.DataColumn
            
            ''' <summary>
            ''' STATUS is an Integer column like ID_REESTR, OKATO_REG and N_SCHET; the other numeric
            ''' columns of this table, apart from the Long ID, are Decimal.
            ''' </summary>
            Private columnSTATUS As System.Data.DataColumn
            
            Private columnN_SCHET As System.Data.DataColumn
            
            Private columnDATE_SCHET As System.Data.DataColumn
            
            Private columnSL_OP As System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty APT_RP_L with all 33 columns. TableName is set before InitClass,
            ''' and BeginInit/EndInit bracket the column and constraint setup.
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
            ''' Wrapper constructor used when rebuilding from a table in another DataSet. It copies
            ''' only table-level settings, with no columns or rows; Merge supplies those afterwards.
            ''' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ''' its DataSet's value. The source must belong to a DataSet, since table.DataSet is
            ''' read without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, that is by culture name. For example,
                ' en-US against en-US counts as equal and leaves this table's Locale alone.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, even when they equal the
                ' defaults.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Binary deserialization: the base restores columns and rows, then InitVars binds the
            ''' column fields by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The ID column: Long, non-null, unique and the primary key through Constraint1.
            ''' FindByID searches on it, and it is index 0 of ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column at index 1, nullable. APT_RP_P has a column of the same name and
            ''' type, but no relation links them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ID_REESTRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnID_REESTR
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 2 limited to 14 characters. APT_RP_P's SS column has the same
            ''' limit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSS
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column at index 3. APT_RP_P has a column of the same name, placed at index
            ''' 14 there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OKATO_REGColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOKATO_REG
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 4, at most 15 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_OGRNColumn() As System.Data.DataColumn
                Get
                    Return Me.columnC_OGRN
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 5, at most 7 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MCODColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMCOD
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 6, at most 22 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PCODColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPCOD
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 7, at most 7 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDS
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 8, at most 20 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SN_LRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSN_LR
                End Get
            End Property
            
            ''' <summary>
            ''' Date column at index 9; it has no length limit and can be DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_VRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDATE_VR
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at index 10.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_FINLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnC_FINL
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at index 11.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PR_LRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPR_LR
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 12, at most 20 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property A_CODColumn() As System.Data.DataColumn
                Get
                    Return Me.columnA_COD
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at index 13.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NOMK_LSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNOMK_LS
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at index 14.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KO_ALLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKO_ALL
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at index 15.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DOZ_MEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDOZ_ME
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at index 16.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_PFSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnC_PFS
                End Get
            End Property
            
            ''' <summary>
            ''' Date column at index 17.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_OBRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDATE_OBR
                End Get
            End Property
            
            ''' <summary>
            ''' Date column at index 18.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_OTPColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDATE_OTP
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at index 19.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SL_ALLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSL_ALL
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at index 20.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TYPE_SCHETColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTYPE_SCHET
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 21, at most 15 characters, the same limit as C_OGRN.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FO_OGRNColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFO_OGRN
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at index 22.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property P_KEKColumn() As System.Data.DataColumn
                Get
                    Return Me.columnP_KEK
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 23, at most 3 characters. APT_RP_P's D_TYPE column has the
            ''' same limit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property D_TYPEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnD_TYPE
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 24 with the widest limit but one, 100 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property GUIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnGUID
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 25, at most 3 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ERR_TYPEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnERR_TYPE
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 26, at most 3 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ERR1_TYPEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnERR1_TYPE
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 27, at most 3 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ERR2_TYPEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnERR2_TYPE
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 28 with the largest limit in the table, 150 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MSG_OTKAZColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMSG_OTKAZ
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column at index 29.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSTATUS
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column at index 30.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_SCHETColumn() As System.Data.DataColumn
                Get
                    Return Me.columnN_SCHET
                End Get
            End Property
            
            ''' <summary>
            ''' Date column at index 31.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_SCHETColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDATE_SCHET
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column at index 32, the last position in ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SL_OPColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSL_OP
                End Get
            End Property
            
            ''' <summary>
            ''' Shortcut for Rows.Count. It includes rows marked Deleted but not yet accepted,
            ''' because those stay in Rows until AcceptChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer by zero-based position in Rows. An index outside 0 to Count-1 makes
            ''' the DataRowCollection indexer throw, and the cast works because every row is built
            ''' by NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As APT_RP_LRow
                Get
                    Return CType(Me.Rows(index),APT_RP_LRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, after the base
            ''' DataTable events, with the row cast to APT_RP_LRow.
            ''' </summary>
            Public Event APT_RP_LRowChanging As APT_RP_LRowChangeEventHandler
            
            Public Event APT_RP_LRowChanged As APT_RP_LRowChangeEventHandler
            
            Public Event APT_RP_LRowDeleting As APT_RP_LRowChangeEventHandler
            
            Public Event APT_RP_LRowDeleted As APT_RP_LRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by NewAPT_RP_LRow. Constraints are checked here: an unset ID fails
            ''' because the column disallows DBNull, and a duplicate ID throws ConstraintException.
            ''' A row that already belongs to a table is rejected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddAPT_RP_LRow(ByVal row As APT_RP_LRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. Values go into ItemArray by position, so
            ''' the parameter order must match the column order that InitClass creates, and a new
            ''' column means changing this array too. Value-typed parameters cannot carry DBNull; to
            ''' leave such columns empty, use NewAPT_RP_LRow and the SetXxxNull methods.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddAPT_RP_LRow(ByVal ID As Long, ByVal ID_REESTR As Integer, ByVal SS As String, ByVal OKATO_REG As Integer, ByVal C_OGRN As String, ByVal MCOD As String, ByVal PCOD As String, ByVal DS As String, ByVal SN_LR As String, ByVal DATE_VR As Date, ByVal C_FINL As Decimal, ByVal PR_LR As Decimal, ByVal A_COD As String, ByVal NOMK_LS As Decimal, ByVal KO_ALL As Decimal, ByVal DOZ_ME As Decimal, ByVal C_PFS As Decimal, ByVal DATE_OBR As Date, ByVal DATE_OTP As Date, ByVal SL_ALL As Decimal, ByVal TYPE_SCHET As Decimal, ByVal FO_OGRN As String, ByVal P_KEK As Decimal, ByVal D_TYPE As String, ByVal GUID As String, ByVal ERR_TYPE As String, ByVal ERR1_TYPE As String, ByVal ERR2_TYPE As String, ByVal MSG_OTKAZ As String, ByVal STATUS As Integer, ByVal N_SCHET As Integer, ByVal DATE_SCHET As Date, ByVal SL_OP As Decimal) As APT_RP_LRow
                Dim rowAPT_RP_LRow As APT_RP_LRow = CType(Me.NewRow,APT_RP_LRow)
                Dim columnValuesArray() As Object = New Object() {ID, ID_REESTR, SS, OKATO_REG, C_OGRN, MCOD, PCOD, DS, SN_LR, DATE_VR, C_FINL, PR_LR, A_COD, NOMK_LS, KO_ALL, DOZ_ME, C_PFS, DATE_OBR, DATE_OTP, SL_ALL, TYPE_SCHET, FO_OGRN, P_KEK, D_TYPE, GUID, ERR_TYPE, ERR1_TYPE, ERR2_TYPE, MSG_OTKAZ, STATUS, N_SCHET, DATE_SCHET, SL_OP}
                ' Assigning ItemArray to the detached row checks each value against its column. A
                ' string longer than its MaxLength, such as a 4-character D_TYPE against the limit
                ' of 3, throws before the row reaches the table.
                rowAPT_RP_LRow.ItemArray = columnValuesArray
                ' The primary-key check on ID happens on this Add rather than at ItemArray
                ' assignment, because the row stays detached until now. If the Add fails, the row
                ' is never returned.
                Me.Rows.Add(rowAPT_RP_LRow)
                Return rowAPT_RP_LRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by primary key through Rows.Find, which works only because
            ''' Constraint1 made ID the primary key. It returns Nothing when no row has that ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Long) As APT_RP_LRow
                Return CType(Me.Rows.Find(New Object() {ID}),APT_RP_LRow)
            End Function
            
            ''' <summary>
            ''' Lets For Each run directly over the table. Items come from Rows as Object and must
            ''' be cast to APT_RP_LRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' Schema-only copy. The base clone creates the new table through CreateInstance, so it
            ''' is an APT_RP_LDataTable, and InitVars then points its column fields at its own
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As APT_RP_LDataTable = CType(MyBase.Clone,APT_RP_LDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by base cloning to create the new table, which keeps copies typed. The cast in
            ''' Clone depends on getting this class back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New APT_RP_LDataTable()
            End Function
            
            ''' <summary>
            ''' Resolves each column field by name from Columns. A name missing from the current
            ''' schema leaves its field Nothing, and the matching row property and IsXxxNull method
            ''' then have no column to work with. It must run whenever Columns may have been built
            ''' outside InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnID = MyBase.Columns("ID")
                Me.columnID_REESTR = MyBase.Columns("ID_REESTR")
                Me.columnSS = MyBase.Columns("SS")
                Me.columnOKATO_REG = MyBase.Columns("OKATO_REG")
                Me.columnC_OGRN = MyBase.Columns("C_OGRN")
                Me.columnMCOD = MyBase.Columns("MCOD")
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
                Me.columnTYPE_SCHET = MyBase.Columns("TYPE_SCHET")
                Me.columnFO_OGRN = MyBase.Columns("FO_OGRN")
                Me.columnP_KEK = MyBase.Columns("P_KEK")
                Me.columnD_TYPE = MyBase.Columns("D_TYPE")
                Me.columnGUID = MyBase.Columns("GUID")
                Me.columnERR_TYPE = MyBase.Columns("ERR_TYPE")
                Me.columnERR1_TYPE = MyBase.Columns("ERR1_TYPE")
                Me.columnERR2_TYPE = MyBase.Columns("ERR2_TYPE")
                Me.columnMSG_OTKAZ = MyBase.Columns("MSG_OTKAZ")
                Me.columnSTATUS = MyBase.Columns("STATUS")
                Me.columnN_SCHET = MyBase.Columns("N_SCHET")
                Me.columnDATE_SCHET = MyBase.Columns("DATE_SCHET")
                Me.columnSL_OP = MyBase.Columns("SL_OP")
            End Sub
            
            ''' <summary>
            ''' Creates the 33 columns in a fixed order, which is the order used by ItemArray and
            ''' AddAPT_RP_LRow, all mapped as XML child elements. It then adds the primary key on ID
            ''' and the string length limits. Each of the 14 String columns gets a MaxLength, while
            ''' numeric and Date columns get none.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnID = New System.Data.DataColumn("ID", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnID_REESTR = New System.Data.DataColumn("ID_REESTR", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID_REESTR)
                Me.columnSS = New System.Data.DataColumn("SS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSS)
                Me.columnOKATO_REG = New System.Data.DataColumn("OKATO_REG", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOKATO_REG)
                Me.columnC_OGRN = New System.Data.DataColumn("C_OGRN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_OGRN)
                Me.columnMCOD = New System.Data.DataColumn("MCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCOD)
                Me.columnPCOD = New System.Data.DataColumn("PCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPCOD)
                Me.columnDS = New System.Data.DataColumn("DS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDS)
                Me.columnSN_LR = New System.Data.DataColumn("SN_LR", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSN_LR)
                Me.columnDATE_VR = New System.Data.DataColumn("DATE_VR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_VR)
                Me.columnC_FINL = New System.Data.DataColumn("C_FINL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_FINL)
                Me.columnPR_LR = New System.Data.DataColumn("PR_LR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPR_LR)
                Me.columnA_COD = New System.Data.DataColumn("A_COD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnA_COD)
                Me.columnNOMK_LS = New System.Data.DataColumn("NOMK_LS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNOMK_LS)
                Me.columnKO_ALL = New System.Data.DataColumn("KO_ALL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKO_ALL)
                Me.columnDOZ_ME = New System.Data.DataColumn("DOZ_ME", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOZ_ME)
                Me.columnC_PFS = New System.Data.DataColumn("C_PFS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_PFS)
                Me.columnDATE_OBR = New System.Data.DataColumn("DATE_OBR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_OBR)
                Me.columnDATE_OTP = New System.Data.DataColumn("DATE_OTP", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_OTP)
                Me.columnSL_ALL = New System.Data.DataColumn("SL_ALL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSL_ALL)
                Me.columnTYPE_SCHET = New System.Data.DataColumn("TYPE_SCHET", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTYPE_SCHET)
                Me.columnFO_OGRN = New System.Data.DataColumn("FO_OGRN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFO_OGRN)
                Me.columnP_KEK = New System.Data.DataColumn("P_KEK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnP_KEK)
                Me.columnD_TYPE = New System.Data.DataColumn("D_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnD_TYPE)
                Me.columnGUID = New System.Data.DataColumn("GUID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGUID)
                Me.columnERR_TYPE = New System.Data.DataColumn("ERR_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnERR_TYPE)
                Me.columnERR1_TYPE = New System.Data.DataColumn("ERR1_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnERR1_TYPE)
                Me.columnERR2_TYPE = New System.Data.DataColumn("ERR2_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnERR2_TYPE)
                Me.columnMSG_OTKAZ = New System.Data.DataColumn("MSG_OTKAZ", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMSG_OTKAZ)
                Me.columnSTATUS = New System.Data.DataColumn("STATUS", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnN_SCHET = New System.Data.DataColumn("N_SCHET", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_SCHET)
                Me.columnDATE_SCHET = New System.Data.DataColumn("DATE_SCHET", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_SCHET)
                Me.columnSL_OP = New System.Data.DataColumn("SL_OP", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSL_OP)
                ' Constraint1 with isPrimaryKey True makes ID the primary key, which FindByID
                ' relies on. The AllowDBNull False and Unique True lines state what that key
                ' already implies.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
                Me.columnID.AllowDBNull = false
                Me.columnID.Unique = true
                ' MaxLength is enforced whenever a value is stored. For example, assigning a
                ' 15-character string to SS (limit 14) throws ArgumentException, while a
                ' 14-character one is accepted.
                Me.columnSS.MaxLength = 14
                Me.columnC_OGRN.MaxLength = 15
                Me.columnMCOD.MaxLength = 7
                Me.columnPCOD.MaxLength = 22
                Me.columnDS.MaxLength = 7
                Me.columnSN_LR.MaxLength = 20
                Me.columnA_COD.MaxLength = 20
                Me.columnFO_OGRN.MaxLength = 15
                Me.columnD_TYPE.MaxLength = 3
                Me.columnGUID.MaxLength = 100
                Me.columnERR_TYPE.MaxLength = 3
                Me.columnERR1_TYPE.MaxLength = 3
                Me.columnERR2_TYPE.MaxLength = 3
                Me.columnMSG_OTKAZ.MaxLength = 150
            End Sub
            
            ''' <summary>
            ''' Creates a detached row with this table's schema. Every column starts as DBNull,
            ''' including ID, which must be set before AddAPT_RP_LRow or the add fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewAPT_RP_LRow() As APT_RP_LRow
                Return CType(Me.NewRow,APT_RP_LRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow, so every row of this table is an APT_RP_LRow. The casts
            ''' in NewAPT_RP_LRow, Item and the event overrides depend on it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New APT_RP_LRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports APT_RP_LRow as this table's row type to the base table, matching what
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(APT_RP_LRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handling first, so plain RowChanged subscribers are notified before
            ''' typed ones. The typed event argument is built only when the typed event has
            ''' subscribers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.APT_RP_LRowChangedEvent) Is Nothing) Then
                    RaiseEvent APT_RP_LRowChanged(Me, New APT_RP_LRowChangeEvent(CType(e.Row,APT_RP_LRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowChanging fires before a change is applied to the row. An exception from a typed
            ''' handler propagates out of the operation that was changing the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.APT_RP_LRowChangingEvent) Is Nothing) Then
                    RaiseEvent APT_RP_LRowChanging(Me, New APT_RP_LRowChangeEvent(CType(e.Row,APT_RP_LRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleted fires after Delete, when the row is already in the Deleted state. Reading
            ''' its current values through the typed properties then throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.APT_RP_LRowDeletedEvent) Is Nothing) Then
                    RaiseEvent APT_RP_LRowDeleted(Me, New APT_RP_LRowChangeEvent(CType(e.Row,APT_RP_LRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting fires before the row changes state, while its current values are still
            ''' readable through the typed properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.APT_RP_LRowDeletingEvent) Is Nothing) Then
                    RaiseEvent APT_RP_LRowDeleting(Me, New APT_RP_LRowChangeEvent(CType(e.Row,APT_RP_LRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from Rows outright instead of marking it Deleted, so no pending
            ''' delete is left behind for GetChanges to report.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveAPT_RP_LRow(ByVal row As APT_RP_LRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for this table when it is serialized on its own. It adds the whole
            ''' data set's schema to xs and returns a type whose content is a wildcard sequence,
            ''' plus two attributes with fixed values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As APT_RP1 = New APT_RP1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue, which XmlSchemaParticle treats as
                ' unbounded, makes the XML Schema part optional and repeatable. Lax processing
                ' validates only elements that the schema set can resolve.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element is required once, since MinOccurs is 1 and no MaxOccurs is
                ' set, and it is also processed laxly.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                ' The fixed attributes carry the data set namespace and the table class name into
                ' the type description. The tableTypeName text is a literal, so it does not follow
                ' a rename of the class.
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
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class APT_RP_PDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields for APT_RP_P, assigned by InitClass for a new table and re-read by
            ''' InitVars. ID, ID_REESTR, SS, OKATO_REG and D_TYPE share names and types with
            ''' APT_RP_L, but no relation ties the two tables.
            ''' </summary>
            Private columnID As System.Data.DataColumn
            
            Private columnID_REESTR As System.Data.DataColumn
            
            Private columnSS As System.Data.DataColumn
            
            Private columnSN_POL As System.Data.DataColumn
            
            Private columnFAM As System.Data.DataColumn
            
            Private columnIM As System.Data.DataColumn
            
            Private columnOT As System.Data.DataColumn
            
            ''' <summary>
            ''' Column field for the single-character W column, which has MaxLength 1.
            ''' </summary>
            Private columnW As System.Data.DataColumn
            
            ''' <summary>
            ''' Column field for DR, which is a String column limited to 10 characters, not a Date
            ''' column.
            ''' </summary>
            Private columnDR As System.Data.DataColumn
            
            Private columnC_KAT As System.Data.DataColumn
            
            Private columnSN_DOC As System.Data.DataColumn
            
            Private columnC_DOC As System.Data.DataColumn
            
            Private columnOKATO_OMS As System.Data.DataColumn
            
            Private columnQM_OGRN As System.Data.DataColumn
            
            Private columnOKATO_REG As System.Data.DataColumn
            
            Private columnD_TYPE As System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty APT_RP_P with its 16 columns, following the same sequence as the
            ''' APT_RP_L constructor: name first, then InitClass inside BeginInit/EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "APT_RP_P"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings, under the same rules as the APT_RP_L wrapper
            ''' constructor. Columns and rows arrive later through Merge, and the source table must
            ''' belong to a DataSet.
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
            ''' Binary deserialization: the base restores columns and rows, then InitVars binds the
            ''' column fields by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The ID column: Long, non-null and the primary key through Constraint1, at index 0 of
            ''' ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column at index 1, nullable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ID_REESTRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnID_REESTR
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 2, at most 14 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSS
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 3, at most 25 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SN_POLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSN_POL
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 4, at most 40 characters, the same limit as IM and OT.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FAMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFAM
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 5, at most 40 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnIM
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 6, at most 40 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOT
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 7 that holds at most one character.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WColumn() As System.Data.DataColumn
                Get
                    Return Me.columnW
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 8, at most 10 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDR
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 9, at most 3 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_KATColumn() As System.Data.DataColumn
                Get
                    Return Me.columnC_KAT
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 10, at most 16 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SN_DOCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSN_DOC
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 11, at most 2 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_DOCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnC_DOC
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column at index 12.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OKATO_OMSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOKATO_OMS
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 13, at most 15 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property QM_OGRNColumn() As System.Data.DataColumn
                Get
                    Return Me.columnQM_OGRN
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column at index 14, sharing its name and type with APT_RP_L's column at
            ''' index 3.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OKATO_REGColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOKATO_REG
                End Get
            End Property
            
            ''' <summary>
            ''' String column at index 15, the last position, at most 3 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property D_TYPEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnD_TYPE
                End Get
            End Property
            
            ''' <summary>
            ''' Shortcut for Rows.Count, which counts rows marked Deleted until they are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer by zero-based position. An index outside 0 to Count-1 makes the
            ''' DataRowCollection indexer throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As APT_RP_PRow
                Get
                    Return CType(Me.Rows(index),APT_RP_PRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events raised from the OnRow overrides below, after the base DataTable
            ''' events.
            ''' </summary>
            Public Event APT_RP_PRowChanging As APT_RP_PRowChangeEventHandler
            
            Public Event APT_RP_PRowChanged As APT_RP_PRowChangeEventHandler
            
            Public Event APT_RP_PRowDeleting As APT_RP_PRowChangeEventHandler
            
            Public Event APT_RP_PRowDeleted As APT_RP_PRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by NewAPT_RP_PRow. An unset or duplicate ID fails here, since ID is
            ''' non-null and the primary key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddAPT_RP_PRow(ByVal row As APT_RP_PRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call from 16 positional values. The array order
            ''' must match InitClass's column order, so reordering or adding columns means changing
            ''' both.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddAPT_RP_PRow(ByVal ID As Long, ByVal ID_REESTR As Integer, ByVal SS As String, ByVal SN_POL As String, ByVal FAM As String, ByVal IM As String, ByVal OT As String, ByVal W As String, ByVal DR As String, ByVal C_KAT As String, ByVal SN_DOC As String, ByVal C_DOC As String, ByVal OKATO_OMS As Integer, ByVal QM_OGRN As String, ByVal OKATO_REG As Integer, ByVal D_TYPE As String) As APT_RP_PRow
                Dim rowAPT_RP_PRow As APT_RP_PRow = CType(Me.NewRow,APT_RP_PRow)
                Dim columnValuesArray() As Object = New Object() {ID, ID_REESTR, SS, SN_POL, FAM, IM, OT, W, DR, C_KAT, SN_DOC, C_DOC, OKATO_OMS, QM_OGRN, OKATO_REG, D_TYPE}
                ' ItemArray assignment checks types and length limits on the detached row. For
                ' example, a two-character W such as "AB" exceeds MaxLength 1 and throws before
                ' Rows.Add runs.
                rowAPT_RP_PRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowAPT_RP_PRow)
                Return rowAPT_RP_PRow
            End Function
            
            ''' <summary>
            ''' Primary-key lookup through Rows.Find. It returns Nothing when no row has that ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Long) As APT_RP_PRow
                Return CType(Me.Rows.Find(New Object() {ID}),APT_RP_PRow)
            End Function
            
            ''' <summary>
            ''' Enumerates the rows of Rows as Object for For Each; callers cast to APT_RP_PRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' Schema-only copy made through CreateInstance, with InitVars rebinding the clone's
            ''' column fields to its own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As APT_RP_PDataTable = CType(MyBase.Clone,APT_RP_PDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Keeps cloned tables typed as APT_RP_PDataTable, which the cast in Clone requires.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New APT_RP_PDataTable()
            End Function
            
            ''' <summary>
            ''' Resolves all 16 column fields by name. A column missing from the current schema
            ''' leaves its field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnID = MyBase.Columns("ID")
                Me.columnID_REESTR = MyBase.Columns("ID_REESTR")
                Me.columnSS = MyBase.Columns("SS")
                Me.columnSN_POL = MyBase.Columns("SN_POL")
                Me.columnFAM = MyBase.Columns("FAM")
                Me.columnIM = MyBase.Columns("IM")
                Me.columnOT = MyBase.Columns("OT")
                Me.columnW = MyBase.Columns("W")
                Me.columnDR = MyBase.Columns("DR")
                Me.columnC_KAT = MyBase.Columns("C_KAT")
                Me.columnSN_DOC = MyBase.Columns("SN_DOC")
                Me.columnC_DOC = MyBase.Columns("C_DOC")
                Me.columnOKATO_OMS = MyBase.Columns("OKATO_OMS")
                Me.columnQM_OGRN = MyBase.Columns("QM_OGRN")
                Me.columnOKATO_REG = MyBase.Columns("OKATO_REG")
                Me.columnD_TYPE = MyBase.Columns("D_TYPE")
            End Sub
            
            ''' <summary>
            ''' Creates the 16 columns in ItemArray order, all mapped as XML child elements. Each
            ''' String column gets a MaxLength, and the three Integer columns and the Long ID get
            ''' none.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnID = New System.Data.DataColumn("ID", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnID_REESTR = New System.Data.DataColumn("ID_REESTR", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID_REESTR)
                Me.columnSS = New System.Data.DataColumn("SS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSS)
                Me.columnSN_POL = New System.Data.DataColumn("SN_POL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSN_POL)
                Me.columnFAM = New System.Data.DataColumn("FAM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAM)
                Me.columnIM = New System.Data.DataColumn("IM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIM)
                Me.columnOT = New System.Data.DataColumn("OT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOT)
                Me.columnW = New System.Data.DataColumn("W", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnW)
                Me.columnDR = New System.Data.DataColumn("DR", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDR)
                Me.columnC_KAT = New System.Data.DataColumn("C_KAT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_KAT)
                Me.columnSN_DOC = New System.Data.DataColumn("SN_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSN_DOC)
                Me.columnC_DOC = New System.Data.DataColumn("C_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_DOC)
                Me.columnOKATO_OMS = New System.Data.DataColumn("OKATO_OMS", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOKATO_OMS)
                Me.columnQM_OGRN = New System.Data.DataColumn("QM_OGRN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQM_OGRN)
                Me.columnOKATO_REG = New System.Data.DataColumn("OKATO_REG", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOKATO_REG)
                Me.columnD_TYPE = New System.Data.DataColumn("D_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnD_TYPE)
                ' ID becomes the primary key through Constraint1, which FindByID needs. The next
                ' two lines state what that key already implies.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
                Me.columnID.AllowDBNull = false
                Me.columnID.Unique = true
                ' Length limits apply on every store. For example, a 41-character value for FAM
                ' throws ArgumentException, while 40 characters fit.
                Me.columnSS.MaxLength = 14
                Me.columnSN_POL.MaxLength = 25
                Me.columnFAM.MaxLength = 40
                Me.columnIM.MaxLength = 40
                Me.columnOT.MaxLength = 40
                Me.columnW.MaxLength = 1
                Me.columnDR.MaxLength = 10
                Me.columnC_KAT.MaxLength = 3
                Me.columnSN_DOC.MaxLength = 16
                Me.columnC_DOC.MaxLength = 2
                Me.columnQM_OGRN.MaxLength = 15
                Me.columnD_TYPE.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Creates a detached row with every column DBNull. ID must be set before the row is
            ''' added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewAPT_RP_PRow() As APT_RP_PRow
                Return CType(Me.NewRow,APT_RP_PRow)
            End Function
            
            ''' <summary>
            ''' Makes every row of this table an APT_RP_PRow, which the casts in Item,
            ''' NewAPT_RP_PRow and the events rely on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New APT_RP_PRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports APT_RP_PRow as this table's row type, matching NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(APT_RP_PRow)
            End Function
            
            ''' <summary>
            ''' The base RowChanged runs first; the typed event follows only when it has
            ''' subscribers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.APT_RP_PRowChangedEvent) Is Nothing) Then
                    RaiseEvent APT_RP_PRowChanged(Me, New APT_RP_PRowChangeEvent(CType(e.Row,APT_RP_PRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied; an exception from a typed handler propagates out of
            ''' the changing operation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.APT_RP_PRowChangingEvent) Is Nothing) Then
                    RaiseEvent APT_RP_PRowChanging(Me, New APT_RP_PRowChangeEvent(CType(e.Row,APT_RP_PRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after deletion, when the row's current values can no longer be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.APT_RP_PRowDeletedEvent) Is Nothing) Then
                    RaiseEvent APT_RP_PRowDeleted(Me, New APT_RP_PRowChangeEvent(CType(e.Row,APT_RP_PRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.APT_RP_PRowDeletingEvent) Is Nothing) Then
                    RaiseEvent APT_RP_PRowDeleting(Me, New APT_RP_PRowChangeEvent(CType(e.Row,APT_RP_PRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row outright rather than marking it Deleted, so nothing is left pending
            ''' for later change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveAPT_RP_PRow(ByVal row As APT_RP_PRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for APT_RP_P serialized on its own. It adds the data set schema to
            ''' xs and describes the same wildcard layout as the APT_RP_L provider, with
            ''' tableTypeName fixed to this class's name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As APT_RP1 = New APT_RP1()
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
                attribute2.FixedValue = "APT_RP_PDataTable"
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
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Owning table cached at construction, so each accessor reaches its column field
            ''' without casting Table again.
            ''' </summary>
            Private tableAPT_RP_L As APT_RP_LDataTable
            
            ''' <summary>
            ''' Created only through the table's NewRowFromBuilder, which is why it is Friend.
            ''' Me.Table is already the typed table here, so the cast succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableAPT_RP_L = CType(Me.Table,APT_RP_LDataTable)
            End Sub
            
            ''' <summary>
            ''' ID has no DBNull guard because a stored row cannot hold null there. On a detached
            ''' new row whose ID was never set, the cast itself throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Long
                Get
                    Return CType(Me(Me.tableAPT_RP_L.IDColumn),Long)
                End Get
                Set
                    Me(Me.tableAPT_RP_L.IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Pattern for every nullable column: the getter casts the cell to the property type,
            ''' and a DBNull cell makes that cast throw InvalidCastException. That exception is
            ''' rethrown as StrongTypingException with the original as the inner exception. Check
            ''' IsID_REESTRNull first to read safely. The setter stores through the row indexer, so
            ''' column type checks apply.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID_REESTR() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.ID_REESTRColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ID_REESTR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.ID_REESTRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For String columns, only DBNull throws; an empty string is a normal value and is
            ''' returned as is. Setting more than 14 characters throws ArgumentException because of
            ''' the column's MaxLength.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.SSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.SSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer cannot be Nothing, so the only way to empty this column is SetOKATO_REGNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OKATO_REG() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.OKATO_REGColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OKATO_REG' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.OKATO_REGColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor; setting more than 15 characters is rejected by the column's
            ''' MaxLength.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property C_OGRN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.C_OGRNColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'C_OGRN' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.C_OGRNColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 7 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.MCODColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MCOD' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.MCODColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 22 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.PCODColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PCOD' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.PCODColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 7 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.DSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.DSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 20 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SN_LR() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.SN_LRColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SN_LR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.SN_LRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor. The setter stores the full Date value passed in, and nothing here
            ''' strips the time of day.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_VR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.DATE_VRColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DATE_VR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.DATE_VRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor. The value is stored as given, since this code applies no rounding
            ''' or scale.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property C_FINL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.C_FINLColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'C_FINL' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.C_FINLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor; reading an empty cell throws StrongTypingException, as with the
            ''' other nullable columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PR_LR() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.PR_LRColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PR_LR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.PR_LRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 20 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property A_COD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.A_CODColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'A_COD' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.A_CODColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NOMK_LS() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.NOMK_LSColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'NOMK_LS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.NOMK_LSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KO_ALL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.KO_ALLColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KO_ALL' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.KO_ALLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DOZ_ME() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.DOZ_MEColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DOZ_ME' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.DOZ_MEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property C_PFS() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.C_PFSColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'C_PFS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.C_PFSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor; check IsDATE_OBRNull before reading a row that may not have it set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_OBR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.DATE_OBRColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DATE_OBR' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.DATE_OBRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor; a row created by NewAPT_RP_LRow holds DBNull here until it is set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_OTP() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.DATE_OTPColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DATE_OTP' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.DATE_OTPColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SL_ALL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.SL_ALLColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SL_ALL' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.SL_ALLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor, even though its sibling N_SCHET is Integer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property TYPE_SCHET() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.TYPE_SCHETColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TYPE_SCHET' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.TYPE_SCHETColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 15 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FO_OGRN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.FO_OGRNColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FO_OGRN' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.FO_OGRNColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property P_KEK() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.P_KEKColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'P_KEK' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.P_KEKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 3 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property D_TYPE() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.D_TYPEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'D_TYPE' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.D_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 100 characters. The value is plain text and is not parsed
            ''' or checked as a Guid.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property GUID() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.GUIDColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'GUID' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.GUIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 3 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ERR_TYPE() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.ERR_TYPEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ERR_TYPE' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.ERR_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 3 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ERR1_TYPE() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.ERR1_TYPEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ERR1_TYPE' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.ERR1_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 3 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ERR2_TYPE() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.ERR2_TYPEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ERR2_TYPE' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.ERR2_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 150 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MSG_OTKAZ() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.MSG_OTKAZColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MSG_OTKAZ' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.MSG_OTKAZColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer accessor; empty only through SetSTATUSNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.STATUSColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'STATUS' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.STATUSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer accessor; empty only through SetN_SCHETNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_SCHET() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.N_SCHETColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'N_SCHET' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.N_SCHETColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_SCHET() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.DATE_SCHETColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DATE_SCHET' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.DATE_SCHETColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for the last column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SL_OP() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_L.SL_OPColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SL_OP' in table 'APT_RP_L' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_L.SL_OPColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Is/Set pairs for every nullable column: IsXxxNull asks the row whether the cell
            ''' holds DBNull, and SetXxxNull writes DBNull.Value. ID has no pair because it cannot
            ''' be null. Calling IsXxxNull first is the way to read a property without risking
            ''' StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsID_REESTRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.ID_REESTRColumn)
            End Function
            
            ''' <summary>
            ''' Writing DBNull goes through the row indexer like any set, so it passes through the
            ''' same change events as an ordinary value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetID_REESTRNull()
                Me(Me.tableAPT_RP_L.ID_REESTRColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when SS is DBNull; an empty string returns False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.SSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSSNull()
                Me(Me.tableAPT_RP_L.SSColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The only way to tell an unset OKATO_REG apart, since the Integer property cannot
            ''' report a missing value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOKATO_REGNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.OKATO_REGColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOKATO_REGNull()
                Me(Me.tableAPT_RP_L.OKATO_REGColumn) = System.Convert.DBNull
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
            Public Function IsMCODNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.MCODColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMCODNull()
                Me(Me.tableAPT_RP_L.MCODColumn) = System.Convert.DBNull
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
            
            ''' <summary>
            ''' Check before reading DATE_VR; a Date property has no value that stands for missing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_VRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DATE_VRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_VRNull()
                Me(Me.tableAPT_RP_L.DATE_VRColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check before reading C_FINL; Decimal has no null value of its own.
            ''' </summary>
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
            Public Function IsTYPE_SCHETNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.TYPE_SCHETColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetTYPE_SCHETNull()
                Me(Me.tableAPT_RP_L.TYPE_SCHETColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFO_OGRNNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.FO_OGRNColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFO_OGRNNull()
                Me(Me.tableAPT_RP_L.FO_OGRNColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsP_KEKNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.P_KEKColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetP_KEKNull()
                Me(Me.tableAPT_RP_L.P_KEKColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsD_TYPENull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.D_TYPEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetD_TYPENull()
                Me(Me.tableAPT_RP_L.D_TYPEColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when GUID holds DBNull; an empty string counts as a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsGUIDNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.GUIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetGUIDNull()
                Me(Me.tableAPT_RP_L.GUIDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsERR_TYPENull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.ERR_TYPEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetERR_TYPENull()
                Me(Me.tableAPT_RP_L.ERR_TYPEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsERR1_TYPENull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.ERR1_TYPEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetERR1_TYPENull()
                Me(Me.tableAPT_RP_L.ERR1_TYPEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsERR2_TYPENull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.ERR2_TYPEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetERR2_TYPENull()
                Me(Me.tableAPT_RP_L.ERR2_TYPEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMSG_OTKAZNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.MSG_OTKAZColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMSG_OTKAZNull()
                Me(Me.tableAPT_RP_L.MSG_OTKAZColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check before reading STATUS, whose Integer getter throws on an empty cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUSNull()
                Me(Me.tableAPT_RP_L.STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_SCHETNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.N_SCHETColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_SCHETNull()
                Me(Me.tableAPT_RP_L.N_SCHETColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_SCHETNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.DATE_SCHETColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_SCHETNull()
                Me(Me.tableAPT_RP_L.DATE_SCHETColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check before reading SL_OP, the last nullable column of APT_RP_L.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSL_OPNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_L.SL_OPColumn)
            End Function
            
            ''' <summary>
            ''' Clears SL_OP to DBNull, the only way to empty a Decimal column through this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSL_OPNull()
                Me(Me.tableAPT_RP_L.SL_OPColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class APT_RP_PRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Owning APT_RP_P table, cached at construction for the column lookups in every
            ''' accessor.
            ''' </summary>
            Private tableAPT_RP_P As APT_RP_PDataTable
            
            ''' <summary>
            ''' Reachable only from APT_RP_PDataTable.NewRowFromBuilder, so Me.Table is always the
            ''' typed table when this cast runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableAPT_RP_P = CType(Me.Table,APT_RP_PDataTable)
            End Sub
            
            ''' <summary>
            ''' No DBNull guard is needed for a stored row, because ID is the non-null primary key;
            ''' an unset ID on a new detached row makes the cast throw InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Long
                Get
                    Return CType(Me(Me.tableAPT_RP_P.IDColumn),Long)
                End Get
                Set
                    Me(Me.tableAPT_RP_P.IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as APT_RP_LRow: a DBNull cell makes the cast throw
            ''' InvalidCastException, which is rethrown as StrongTypingException naming the column
            ''' and table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID_REESTR() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.ID_REESTRColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ID_REESTR' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.ID_REESTRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 14 characters; DBNull throws on read, while an empty
            ''' string does not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.SSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SS' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.SSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 25 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SN_POL() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.SN_POLColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SN_POL' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.SN_POLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 40 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FAM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.FAMColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FAM' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.FAMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 40 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property IM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.IMColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'IM' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.IMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 40 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OT() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.OTColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OT' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.OTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor that accepts at most one character on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property W() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.WColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'W' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.WColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 10 characters. The value is kept as text and never
            ''' converted to Date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DR() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.DRColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DR' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.DRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 3 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property C_KAT() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.C_KATColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'C_KAT' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.C_KATColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 16 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SN_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.SN_DOCColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SN_DOC' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.SN_DOCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 2 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property C_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.C_DOCColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'C_DOC' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.C_DOCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer accessor; empty only through SetOKATO_OMSNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OKATO_OMS() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.OKATO_OMSColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OKATO_OMS' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.OKATO_OMSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 15 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property QM_OGRN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.QM_OGRNColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'QM_OGRN' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.QM_OGRNColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer accessor; empty only through SetOKATO_REGNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OKATO_REG() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.OKATO_REGColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OKATO_REG' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.OKATO_REGColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor limited to 3 characters on set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property D_TYPE() As String
                Get
                    Try 
                        Return CType(Me(Me.tableAPT_RP_P.D_TYPEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'D_TYPE' in table 'APT_RP_P' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAPT_RP_P.D_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Is/Set pairs mirror those of APT_RP_LRow: they test for or write DBNull on one
            ''' column. No pair exists for the non-null ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsID_REESTRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.ID_REESTRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetID_REESTRNull()
                Me(Me.tableAPT_RP_P.ID_REESTRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.SSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSSNull()
                Me(Me.tableAPT_RP_P.SSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSN_POLNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.SN_POLColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSN_POLNull()
                Me(Me.tableAPT_RP_P.SN_POLColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when FAM holds DBNull; use it before reading FAM to avoid
            ''' StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFAMNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.FAMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFAMNull()
                Me(Me.tableAPT_RP_P.FAMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIMNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.IMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIMNull()
                Me(Me.tableAPT_RP_P.IMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOTNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.OTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOTNull()
                Me(Me.tableAPT_RP_P.OTColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when W holds DBNull; an empty string counts as a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.WColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWNull()
                Me(Me.tableAPT_RP_P.WColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDRNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.DRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDRNull()
                Me(Me.tableAPT_RP_P.DRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsC_KATNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.C_KATColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetC_KATNull()
                Me(Me.tableAPT_RP_P.C_KATColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.SN_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSN_DOCNull()
                Me(Me.tableAPT_RP_P.SN_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsC_DOCNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.C_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetC_DOCNull()
                Me(Me.tableAPT_RP_P.C_DOCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The only way to detect an unset OKATO_OMS, since its Integer getter throws instead
            ''' of returning a marker.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOKATO_OMSNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.OKATO_OMSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOKATO_OMSNull()
                Me(Me.tableAPT_RP_P.OKATO_OMSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsQM_OGRNNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.QM_OGRNColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetQM_OGRNNull()
                Me(Me.tableAPT_RP_P.QM_OGRNColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOKATO_REGNull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.OKATO_REGColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOKATO_REGNull()
                Me(Me.tableAPT_RP_P.OKATO_REGColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check before reading D_TYPE, the last column of APT_RP_P.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsD_TYPENull() As Boolean
                Return Me.IsNull(Me.tableAPT_RP_P.D_TYPEColumn)
            End Function
            
            ''' <summary>
            ''' Clears D_TYPE to DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetD_TYPENull()
                Me(Me.tableAPT_RP_P.D_TYPEColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class APT_RP_LRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row passed to APT_RP_L event handlers, set once in the constructor and never
            ''' changed.
            ''' </summary>
            Private eventRow As APT_RP_LRow
            
            ''' <summary>
            ''' What happened to the row, as reported by the base DataTable event, for example Add,
            ''' Change or Delete.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' Wraps the row and action taken from the base DataRowChangeEventArgs. The row is the
            ''' typed row, so handlers need no cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As APT_RP_LRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The affected row. In a Deleted event its current values can no longer be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As APT_RP_LRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The DataRowAction copied from the base event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class APT_RP_PRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Typed row carried by APT_RP_P events, fixed at construction.
            ''' </summary>
            Private eventRow As APT_RP_PRow
            
            ''' <summary>
            ''' DataRowAction copied from the base event that triggered the typed one.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' Built by the OnRow overrides of APT_RP_PDataTable only when the matching typed event
            ''' has subscribers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As APT_RP_PRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The affected APT_RP_P row, already typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As APT_RP_PRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The row action reported with the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
