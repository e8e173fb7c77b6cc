' Calls one remote SOAP operation that takes no arguments and returns a typed DataSet holding one
' table of three columns. The call can be blocking, through CallSMO and Invoke, or non-blocking,
' through CallSMOAsync and InvokeAsync; the non-blocking route ends in
' OnCallSMOOperationCompleted, which raises CallSMOCompleted with a CallSMOCompletedEventArgs
' whose Result rethrows any failure. SMO1 keeps its cached table reference, and the table keeps
' its cached column references, in step with the underlying collections through InitVars, which
' runs after deserialization, cloning and table removal. The shadowed Url and
' UseDefaultCredentials properties share one flag that decides whether default credentials,
' switched on for a local endpoint, are dropped when the endpoint moves elsewhere.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost10
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SMOSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class SMO
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first async call and reused by every later one; InvokeAsync uses it to
        ''' route completion into OnCallSMOOperationCompleted.
        ''' </summary>
        Private CallSMOOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically for a local
        ''' endpoint; while it is false, the Url setter may switch them off again. Any direct set of
        ''' UseDefaultCredentials makes it true.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings, and the assignment goes through the
            ' shadowed Url setter below.
            Me.Url = My.MySettings.Default.REGISTR_localhost10_SMO
            ' A localhost endpoint on port 1024 or higher gets default credentials automatically;
            ' any other endpoint marks the credentials as fixed, so later Url changes never touch
            ' them.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' The shadowed setter on the line above has just set the flag to true; resetting
                ' it here records the credentials as automatic rather than caller-chosen.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold before credentials are dropped: the current URL
                ' is local, the caller never chose credentials, and the new URL is not local. For
                ' example, moving from localhost on port 8080 to another host turns default
                ' credentials off, but moving to localhost on port 9090 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' The base property is written here so that the flag stays false and a later
                    ' move back and forth behaves the same way.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Marking the choice as explicit stops the Url setter from overriding it later.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only through OnCallSMOOperationCompleted, after an async call started by
        ''' CallSMOAsync has finished, failed or been cancelled.
        ''' </summary>
        Public Event CallSMOCompleted As CallSMOCompletedEventHandler
        
        ''' <summary>
        ''' The request is sent as an empty wrapped, literal element, and the reply's SMOResult
        ''' element is deserialized as an SMO1 dataset.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SMO", RequestElementName:="SMO", RequestNamespace:="http://tempuri.org/", ResponseElementName:="SMOResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallSMO() As <System.Xml.Serialization.XmlElementAttribute("SMOResult")> SMO1
            ' The empty argument array matches an operation without parameters; Invoke returns the
            ' deserialized reply values with the return value at index 0.
            Dim results() As Object = Me.Invoke("CallSMO", New Object(-1) {})
            Return CType(results(0),SMO1)
        End Function
        
        Public Overloads Sub CallSMOAsync()
            ' Nothing is passed as the user state, so the call cannot be singled out by
            ' CancelAsync and the completion event carries no state.
            Me.CallSMOAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is echoed back in the completion event args and is the key that CancelAsync
        ''' uses to pick this call.
        ''' </summary>
        Public Overloads Sub CallSMOAsync(ByVal userState As Object)
            ' The delegate is created only once, so repeated async calls share the same callback
            ' instance.
            If (Me.CallSMOOperationCompleted Is Nothing) Then
                Me.CallSMOOperationCompleted = AddressOf Me.OnCallSMOOperationCompleted
            End If
            Me.InvokeAsync("CallSMO", New Object(-1) {}, Me.CallSMOOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallSMOOperationCompleted(ByVal arg As Object)
            ' With no subscribers the completion is dropped, including any error, because nothing
            ' else reads the results.
            If (Not (Me.CallSMOCompletedEvent) Is Nothing) Then
                ' The base class always hands this callback its InvokeCompletedEventArgs, so the
                ' cast carries over results, error, cancellation and user state unchanged.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallSMOCompleted(Me, New CallSMOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending async call whose user state matches; its completion event then
        ''' reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Counts a URL as local only when the host is localhost in any letter case and the port is
        ''' 1024 or above. For example, a localhost URL without a port uses the scheme default of 80
        ''' and is not local.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Empty input is treated as not local, so nothing below runs for it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws for a string that is not an absolute URI, so a malformed or
            ' relative URL fails here instead of returning false.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Typed DataSet returned by the service, with one table named SMO. Its XML schema for web
    ''' service serialization comes from GetTypedDataSetSchema, named in the attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("SMO1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
     System.Serializable()>  _
    Public Class SMO1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Typed shortcut to the table named SMO in Tables; InitVars refreshes it, and it is
        ''' Nothing whenever no such table exists.
        ''' </summary>
        Private tableSMO As SMODataTable
        
        ''' <summary>
        ''' Defaults to embedding the schema on serialization; Clone copies the current value to the
        ''' new copy.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' InitClass runs inside BeginInit and EndInit, and the handlers are attached only
            ' afterwards, so building the schema never reaches SchemaChanged.
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Passing false stops the base from rebuilding the schema itself, because the branches
            ' below rebuild it.
            MyBase.New(info, context, false)
            ' With binary format the base has already restored the tables, so only the cached
            ' table reference is refreshed. Column fields are skipped because the table's own
            ' deserialization constructor binds them.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' XML-format deserialization stores the schema as a string under the key XmlSchema.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' In include-schema mode the schema is first loaded into a scratch DataSet. The SMO
            ' table is recreated as a typed SMODataTable, and Merge then adds its columns and any
            ' other schema parts. Otherwise the stored schema is read straight into this instance.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("SMO")) Is Nothing) Then
                    ' Only the table-level settings are copied here; the columns arrive through
                    ' the Merge below.
                    MyBase.Tables.Add(New SMODataTable(ds.Tables("SMO")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' MissingSchemaAction.Add lets the merge create the columns missing from the new
                ' typed table, and InitVars then binds the cached fields to them.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the serialized rows into the schema rebuilt above, so it must come after
            ' either branch.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SMO() As SMODataTable
            Get
                ' Returns the cached reference, which is Nothing if the SMO table was removed or
                ' missing from a deserialized schema.
                Return Me.tableSMO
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' The base clone is an SMO1 with the schema copied, but its cached table field still
            ' needs binding, which InitVars does.
            Dim cln As SMO1 = CType(MyBase.Clone,SMO1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Tables and relations are rebuilt by InitClass, so the designer must not persist
            ' them.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reads XML that carries this dataset, as when deserializing the service reply.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset drops the table created in the constructor, so the rebuilt SMO table can
                ' be added under the same name without a clash.
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("SMO")) Is Nothing) Then
                    MyBase.Tables.Add(New SMODataTable(ds.Tables("SMO")))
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
                ' Without an embedded schema, the XML is read into the existing typed schema;
                ' InitVars then rebinds the cached references.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' Writes this dataset's schema into memory and then parses it back as an XmlSchema
            ' object.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinding to 0 is required; otherwise the reader would start at the end of the data
            ' just written.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            ' Refreshes both the table reference and, through the table, its column references.
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The collection lookup yields Nothing when no table named SMO exists, and the check
            ' below tolerates that.
            Me.tableSMO = CType(MyBase.Tables("SMO"),SMODataTable)
            If (initTable = true) Then
                If (Not (Me.tableSMO) Is Nothing) Then
                    Me.tableSMO.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Sets the fixed dataset name and namespace, which must match the names used by the
            ' schema and XML readers, then adds the one typed table.
            Me.DataSetName = "SMO1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/SMO1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableSMO = New SMODataTable()
            MyBase.Tables.Add(Me.tableSMO)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeSMO() As Boolean
            ' Keeps the designer from persisting the SMO property, because InitClass recreates the
            ' table.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals refresh the cache. Removing the SMO table therefore sets tableSMO to
            ' Nothing, while adding a table leaves the cache unchanged.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider named in the class attribute. It adds the full dataset schema to the set
        ''' and describes the element as a sequence holding one wildcard in the dataset's namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As SMO1 = New SMO1()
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
        ''' Signature shared by the four typed row events of SMODataTable.
        ''' </summary>
        Public Delegate Sub SMORowChangeEventHandler(ByVal sender As Object, ByVal e As SMORowChangeEvent)
        
        ''' <summary>
        ''' Typed table with the columns KOD_SMO, OGRN_SMO and NAME, in that order; its rows are
        ''' created as SMORow through NewRowFromBuilder.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class SMODataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Bound either when InitClass creates the columns or when InitVars looks them up by
            ''' name after cloning or deserialization.
            ''' </summary>
            Private columnKOD_SMO As System.Data.DataColumn
            
            Private columnOGRN_SMO As System.Data.DataColumn
            
            Private columnNAME As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' The name must be SMO, because the dataset finds the table by that name.
                Me.TableName = "SMO"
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
                ' The base constructor restores the columns, and InitVars binds the cached column
                ' fields to them.
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_SMOColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKOD_SMO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OGRN_SMOColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOGRN_SMO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NAMEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SMORow
                Get
                    ' The cast holds because every row of this table is created as SMORow; an
                    ' index outside the row range throws from Rows.
                    Return CType(Me.Rows(index),SMORow)
                End Get
            End Property
            
            Public Event SMORowChanging As SMORowChangeEventHandler
            
            Public Event SMORowChanged As SMORowChangeEventHandler
            
            Public Event SMORowDeleting As SMORowChangeEventHandler
            
            Public Event SMORowDeleted As SMORowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddSMORow(ByVal row As SMORow)
                ' The row must come from NewSMORow on this same table, or the collection rejects
                ' it.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddSMORow(ByVal KOD_SMO As Integer, ByVal OGRN_SMO As String, ByVal NAME As String) As SMORow
                Dim rowSMORow As SMORow = CType(Me.NewRow,SMORow)
                ' The array order must match the column order set up in InitClass, because
                ' ItemArray assigns values by position.
                rowSMORow.ItemArray = New Object() {KOD_SMO, OGRN_SMO, NAME}
                Me.Rows.Add(rowSMORow)
                Return rowSMORow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Enumerates the rows as untyped objects; each one can be cast to SMORow.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The cast relies on CreateInstance, and InitVars binds the copy's column fields
                ' to its own columns rather than those of this table.
                Dim cln As SMODataTable = CType(MyBase.Clone,SMODataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base uses this factory when cloning or copying, which keeps copies typed as
                ' SMODataTable.
                Return New SMODataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Looks up the columns by name; a missing column leaves its field Nothing, and the
                ' row properties that use it then fail.
                Me.columnKOD_SMO = MyBase.Columns("KOD_SMO")
                Me.columnOGRN_SMO = MyBase.Columns("OGRN_SMO")
                Me.columnNAME = MyBase.Columns("NAME")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnKOD_SMO = New System.Data.DataColumn("KOD_SMO", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_SMO)
                Me.columnOGRN_SMO = New System.Data.DataColumn("OGRN_SMO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOGRN_SMO)
                Me.columnNAME = New System.Data.DataColumn("NAME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME)
                ' String limits of 30 and 255 characters; a longer value is rejected when it is
                ' assigned to the column.
                Me.columnOGRN_SMO.MaxLength = 30
                Me.columnNAME.MaxLength = 255
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewSMORow() As SMORow
                ' Returns a detached row with the typed accessors; it joins the table only through
                ' AddSMORow or Rows.Add.
                Return CType(Me.NewRow,SMORow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row the table creates passes through here, which is why the SMORow casts
                ' elsewhere are valid.
                Return New SMORow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base which row type to use when it creates arrays of rows.
                Return GetType(SMORow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Base handling, including the untyped RowChanged event, runs first; the typed
                ' event follows only if it has subscribers.
                MyBase.OnRowChanged(e)
                If (Not (Me.SMORowChangedEvent) Is Nothing) Then
                    RaiseEvent SMORowChanged(Me, New SMORowChangeEvent(CType(e.Row,SMORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.SMORowChangingEvent) Is Nothing) Then
                    RaiseEvent SMORowChanging(Me, New SMORowChangeEvent(CType(e.Row,SMORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.SMORowDeletedEvent) Is Nothing) Then
                    RaiseEvent SMORowDeleted(Me, New SMORowChangeEvent(CType(e.Row,SMORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.SMORowDeletingEvent) Is Nothing) Then
                    RaiseEvent SMORowDeleting(Me, New SMORowChangeEvent(CType(e.Row,SMORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveSMORow(ByVal row As SMORow)
                ' Rows.Remove takes the row out of the collection at once rather than marking it
                ' deleted.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As SMO1 = New SMO1()
                ' The full dataset schema is added to the set so that the wildcard elements can be
                ' resolved against it.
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
                attribute2.FixedValue = "SMODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class SMORow
            Inherits System.Data.DataRow
            
            Private tableSMO As SMODataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Cached at creation; the row keeps this typed table reference for its accessors.
                Me.tableSMO = CType(Me.Table,SMODataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_SMO() As Integer
                Get
                    ' A DBNull value fails the Integer cast, and that failure is rethrown as
                    ' StrongTypingException; check IsKOD_SMONull before reading.
                    Try 
                        Return CType(Me(Me.tableSMO.KOD_SMOColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KOD_SMO' in table 'SMO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' An Integer cannot hold null, so SetKOD_SMONull is the only way to clear this
                    ' column.
                    Me(Me.tableSMO.KOD_SMOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OGRN_SMO() As String
                Get
                    ' Same DBNull rule as KOD_SMO: reading a null OGRN_SMO throws
                    ' StrongTypingException.
                    Try 
                        Return CType(Me(Me.tableSMO.OGRN_SMOColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OGRN_SMO' in table 'SMO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSMO.OGRN_SMOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NAME() As String
                Get
                    ' Same DBNull rule: reading a null NAME throws StrongTypingException, so check
                    ' IsNAMENull first.
                    Try 
                        Return CType(Me(Me.tableSMO.NAMEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'NAME' in table 'SMO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSMO.NAMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_SMONull() As Boolean
                ' Null check that callers use before the throwing getter of KOD_SMO.
                Return Me.IsNull(Me.tableSMO.KOD_SMOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_SMONull()
                ' Writes DBNull, the value that the IsNull checks test for.
                Me(Me.tableSMO.KOD_SMOColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOGRN_SMONull() As Boolean
                Return Me.IsNull(Me.tableSMO.OGRN_SMOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOGRN_SMONull()
                Me(Me.tableSMO.OGRN_SMOColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNAMENull() As Boolean
                Return Me.IsNull(Me.tableSMO.NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNAMENull()
                Me(Me.tableSMO.NAMEColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        ''' <summary>
        ''' Event data for the four row events, carrying the typed row and the action passed in by
        ''' the table overrides.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class SMORowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As SMORow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As SMORow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As SMORow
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
    Public Delegate Sub CallSMOCompletedEventHandler(ByVal sender As Object, ByVal e As CallSMOCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for CallSMOAsync; it keeps the raw result array until Result is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CallSMOCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values from the base invoke, with the returned dataset at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SMO1
            Get
                ' Throws if the call failed or was cancelled, so index 0 is read only after a
                ' successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SMO1)
            End Get
        End Property
    End Class
End Namespace
