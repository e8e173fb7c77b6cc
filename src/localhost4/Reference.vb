' Holds SOAP client proxies and a DataSet with a fixed schema for a web service. The MO class
' calls two service operations, CallMO and MO_VIAKODMO, in one of two ways. Synchronous calls go
' through Invoke and return the first element of the response array, cast to the result type.
' Asynchronous calls go through InvokeAsync; a cached SendOrPostCallback routes completion to a
' private handler, which raises a public completed event carrying a typed event-args object. The
' event-args classes in localhost4 wrap the same kind of results array and rethrow any error or
' cancellation before exposing Result. MO1 is a DataSet with one table, MODataTable, which has an
' Integer MO column and a String NAIM column; MORow reads one row, and InitVars keeps MO1's
' tableMO field in step with its Tables collection.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost4
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub MKB_VIANOZOLOGCompletedEventHandler(ByVal sender As Object, ByVal e As MKB_VIANOZOLOGCompletedEventArgs)
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Class MKB_VIANOZOLOGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response array from the finished call; Result reads only its first element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly builds these args; exception, cancelled and
        ''' userState go to AsyncCompletedEventArgs, which exposes them as Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MKB_VIANOZOLOG1
            Get
                ' Throws before the cast when the call failed or was cancelled, so a caller never
                ' reads an incomplete results array; check e.Error and e.Cancelled first to avoid
                ' the exception.
                Me.RaiseExceptionIfNecessary
                ' The service returns one value, so index 0 is the whole result; the cast fails if
                ' that element has another type.
                Return CType(Me.results(0),MKB_VIANOZOLOG1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub MKB_VIAKODMRDCompletedEventHandler(ByVal sender As Object, ByVal e As MKB_VIAKODMRDCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Class MKB_VIAKODMRDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same role as in the class above: the raw response parts, of which only index 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only the base class keeps the error, cancel flag and user state; this class adds just
        ''' the results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MKB_VIAKODMKB1
            Get
                ' Reading Result on a failed or cancelled call throws instead of returning a
                ' value.
                Me.RaiseExceptionIfNecessary
                ' Casts the first response part to MKB_VIAKODMKB1; any other type there raises
                ' InvalidCastException.
                Return CType(Me.results(0),MKB_VIAKODMKB1)
            End Get
        End Property
    End Class
    
End Namespace

Namespace localhost5
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MOSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class MO
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first CallMOAsync call and reused by every later one; it points at
        ''' OnCallMOOperationCompleted.
        ''' </summary>
        Private CallMOOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily bound callback for MO_VIAKODMO, reused the same way.
        ''' </summary>
        Private MO_VIAKODMOOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether a caller chose the credentials, rather than the constructor; the Url
        ''' setter only turns default credentials off when this is False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings, so changing the setting moves every MO
            ' instance created afterwards.
            Me.Url = My.MySettings.Default.REGISTR_localhost5_MO
            ' For a local-host endpoint on a port of 1024 or above, default credentials are turned
            ' on automatically.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowing property sets useDefaultCredentialsSetExplicitly
                ' to True, so the next line must reset it to False; without that, a later Url
                ' change to another host would keep sending default credentials.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint the flag is True, so later Url changes leave
                ' UseDefaultCredentials as it is.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that moving to another endpoint can undo credentials the
        ''' constructor switched on by itself.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: built with a local-host URL on port 8080, then set to a remote host;
                ' all three tests hold and default credentials are dropped. If a caller had set
                ' UseDefaultCredentials, the flag is True and nothing changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base Url is replaced only after the check, because the test needs the old
                ' address.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any assignment by a caller marks the choice as explicit.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event CallMOCompleted As CallMOCompletedEventHandler
        
        '''<remarks/>
        Public Event MO_VIAKODMOCompleted As MO_VIAKODMOCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MO", RequestElementName:="MO", RequestNamespace:="http://tempuri.org/", ResponseElementName:="MOResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallMO() As <System.Xml.Serialization.XmlElementAttribute("MOResult")> MO1
            ' Invoke sends a request with an empty argument array and returns the deserialized
            ' response parts; a SOAP fault or transport failure comes out as an exception here.
            Dim results() As Object = Me.Invoke("CallMO", New Object(-1) {})
            ' The single return part sits at index 0.
            Return CType(results(0),MO1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CallMOAsync()
            ' Uses the overload with no user state; the completed event then carries Nothing in
            ' UserState.
            Me.CallMOAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CallMOAsync(ByVal userState As Object)
            ' Binding the callback once avoids a new delegate for each call.
            If (Me.CallMOOperationCompleted Is Nothing) Then
                Me.CallMOOperationCompleted = AddressOf Me.OnCallMOOperationCompleted
            End If
            ' InvokeAsync returns at once; when the call ends it passes an
            ' InvokeCompletedEventArgs, including userState, to the cached callback.
            Me.InvokeAsync("CallMO", New Object(-1) {}, Me.CallMOOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallMOOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completion is dropped, including any error it carries.
            If (Not (Me.CallMOCompletedEvent) Is Nothing) Then
                ' The cast expects the InvokeCompletedEventArgs that InvokeAsync passes to its
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args; when
                ' Error is set, Results may be incomplete, which is why Result checks first.
                RaiseEvent CallMOCompleted(Me, New CallMOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MO_VIAKODMO", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MO_VIAKODMO(ByVal param1 As String) As MO_VIAKODMO1
            ' param1 is the only argument of the wrapped request; its position in the array must
            ' match the method's parameter order.
            Dim results() As Object = Me.Invoke("MO_VIAKODMO", New Object() {param1})
            ' The cast assumes the response part deserialized as MO_VIAKODMO1.
            Return CType(results(0),MO_VIAKODMO1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MO_VIAKODMOAsync(ByVal param1 As String)
            ' Passes Nothing as userState, so the completed event reports no state.
            Me.MO_VIAKODMOAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MO_VIAKODMOAsync(ByVal param1 As String, ByVal userState As Object)
            ' Binds the completion handler on first use only.
            If (Me.MO_VIAKODMOOperationCompleted Is Nothing) Then
                Me.MO_VIAKODMOOperationCompleted = AddressOf Me.OnMO_VIAKODMOOperationCompleted
            End If
            ' param1 goes into the argument array in the same position as in the synchronous call.
            Me.InvokeAsync("MO_VIAKODMO", New Object() {param1}, Me.MO_VIAKODMOOperationCompleted, userState)
        End Sub
        
        Private Sub OnMO_VIAKODMOOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result and any error are discarded.
            If (Not (Me.MO_VIAKODMOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data into the typed args that the subscriber reads.
                RaiseEvent MO_VIAKODMOCompleted(Me, New MO_VIAKODMOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base, which cancels the pending call started with this userState;
            ' its completed event then reports Cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address points at the local host on a non-privileged port.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Null and empty addresses count as non-local and skip parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address makes the Uri constructor throw UriFormatException,
            ' which escapes through the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must hold. Example: a local-host address on port 8080 gives True; the
            ' same host with no port uses 80 and gives False; a remote host on 8080 also gives
            ' False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlRootAttribute("MO1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MO1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached reference to the table named MO in Tables; InitVars refreshes it.
        ''' </summary>
        Private tableMO As MODataTable
        
        ''' <summary>
        ''' Starts as IncludeSchema, so serialization writes the schema along with the data unless a
        ''' caller changes it.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket setup so property assignment and the table add form
            ' one initialization.
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Handlers are attached after InitClass, so adding the MO table does not trigger them.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The False argument tells the base not to build the schema; the rest of this
            ' constructor does it.
            MyBase.New(info, context, false)
            ' For a binary payload only tableMO is rebound, without re-reading the column fields.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema arrives as a string under the key XmlSchema.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' In IncludeSchema mode the schema is read into a plain DataSet first, and its MO
            ' table is replaced with a typed MODataTable so this instance holds typed tables.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("MO")) Is Nothing) Then
                    ' The copy constructor takes table settings only; the columns arrive with the
                    ' Merge below.
                    MyBase.Tables.Add(New MODataTable(ds.Tables("MO")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with MissingSchemaAction.Add brings in the columns and any other tables
                ' from ds.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' The columns exist only after the merge, so InitVars must come here to bind
                ' tableMO and its column fields.
                Me.InitVars
            Else
                ' In ExcludeSchema mode the schema string is read straight into this instance.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the rows after the schema is in place; the data needs the columns to exist.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property MO() As MODataTable
            Get
                ' May be Nothing after the MO table is removed, because SchemaChanged rebinds the
                ' field.
                Return Me.tableMO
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
                ' Hidden from designer serialization; returns the same collection as the base.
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
            ' Rebuilds the MO table the same way the public constructor does.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' The base Clone copies the schema into a new MO1; InitVars then points tableMO at the
            ' clone's own table, and the serialization mode is copied by hand.
            Dim cln As MO1 = CType(MyBase.Clone,MO1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' False keeps Tables out of designer serialization, since InitClass recreates them.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Relations are likewise left to the constructor.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' In IncludeSchema mode, Reset clears the schema and data; the input is then read into
            ' a plain DataSet and merged, as in the serialization constructor.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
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
                ' In ExcludeSchema mode the XML is read into the existing schema, then the fields
                ' are rebound.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The schema is written to memory and read back as an XmlSchema; without rewinding to
            ' 0, XmlSchema.Read would start at the end of the stream.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            ' The default rebinds both the table field and the table's column fields.
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Gives Nothing when no MO table exists; if MO is a plain DataTable, the cast throws.
            Me.tableMO = CType(MyBase.Tables("MO"),MODataTable)
            If (initTable = true) Then
                ' Column binding is skipped when the table is absent, so tableMO stays Nothing.
                If (Not (Me.tableMO) Is Nothing) Then
                    Me.tableMO.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "MO1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/MO1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' The typed table builds its columns in its own constructor, and the field keeps a
            ' direct reference before the add.
            Me.tableMO = New MODataTable()
            MyBase.Tables.Add(Me.tableMO)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeMO() As Boolean
            ' False keeps the MO property out of designer serialization.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals matter: a removed MO table would leave tableMO pointing at a detached
            ' table, so InitVars rebinds it, to Nothing if it is gone.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A fresh MO1 supplies the schema; its data is not used.
            Dim ds As MO1 = New MO1()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' Adds the full dataset schema to the schema set, so the returned type can refer to it
            ' by namespace.
            xs.Add(ds.GetSchemaSerializable)
            ' The returned type is a sequence with one wildcard element in the dataset's
            ' namespace; the real structure comes from the schema added above.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class MODataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields are bound by InitClass or InitVars; MORow reads through them.
            ''' </summary>
            Private columnMO As System.Data.DataColumn
            
            Private columnNAIM As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "MO"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value, so inherited values stay inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, not by object identity.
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
                ' Rebinds the column fields once the base has restored the columns.
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MOColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NAIMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNAIM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that are not yet
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As MORow
                Get
                    ' Zero-based index into Rows; an index out of range throws.
                    Return CType(Me.Rows(index),MORow)
                End Get
            End Property
            
            Public Event MORowChanging As MORowChangeEventHandler
            
            Public Event MORowChanged As MORowChangeEventHandler
            
            Public Event MORowDeleting As MORowChangeEventHandler
            
            Public Event MORowDeleted As MORowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddMORow(ByVal row As MORow)
                ' The row must come from NewMORow on this table; a row from another table, or one
                ' already added, makes Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddMORow(ByVal MO As Integer, ByVal NAIM As String) As MORow
                Dim rowMORow As MORow = CType(Me.NewRow,MORow)
                ' Values follow the column order set in InitClass, MO then NAIM. Example:
                ' AddMORow(5, "abc") gives MO = 5 and NAIM = "abc"; a NAIM longer than 40
                ' characters is rejected.
                Dim columnValuesArray() As Object = New Object() {MO, NAIM}
                rowMORow.ItemArray = columnValuesArray
                Me.Rows.Add(rowMORow)
                Return rowMORow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Yields DataRow objects, each a MORow because of NewRowFromBuilder.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As MODataTable = CType(MyBase.Clone,MODataTable)
                ' Rebinds the column fields to the clone's own columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Lets the base Clone and Copy create a typed table instead of a plain DataTable.
                Return New MODataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Looks up columns by name; a missing column leaves its field Nothing, and row
                ' access then fails.
                Me.columnMO = MyBase.Columns("MO")
                Me.columnNAIM = MyBase.Columns("NAIM")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' The order of the Add calls defines ItemArray order in AddMORow.
                Me.columnMO = New System.Data.DataColumn("MO", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMO)
                Me.columnNAIM = New System.Data.DataColumn("NAIM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAIM)
                ' Assigning a NAIM value longer than 40 characters throws.
                Me.columnNAIM.MaxLength = 40
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewMORow() As MORow
                Return CType(Me.NewRow,MORow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row this table creates is a MORow.
                Return New MORow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(MORow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base runs first, so plain RowChanged subscribers see the change before the
                ' typed event, which is raised only when someone has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.MORowChangedEvent) Is Nothing) Then
                    ' The cast holds because NewRowFromBuilder creates only MORow rows.
                    RaiseEvent MORowChanged(Me, New MORowChangeEvent(CType(e.Row,MORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.MORowChangingEvent) Is Nothing) Then
                    ' Raised before the change is committed, so a handler that throws stops it.
                    RaiseEvent MORowChanging(Me, New MORowChangeEvent(CType(e.Row,MORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.MORowDeletedEvent) Is Nothing) Then
                    ' Raised after the row is marked deleted.
                    RaiseEvent MORowDeleted(Me, New MORowChangeEvent(CType(e.Row,MORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.MORowDeletingEvent) Is Nothing) Then
                    ' Raised before deletion; throwing here cancels it.
                    RaiseEvent MORowDeleting(Me, New MORowChangeEvent(CType(e.Row,MORow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveMORow(ByVal row As MORow)
                ' Rows.Remove detaches the row at once, unlike Delete, which only marks it.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As MO1 = New MO1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows any number of elements in the XML Schema namespace,
                ' zero included, so the inline schema is optional.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one diffgram element, which carries the
                ' row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                ' Fixed attributes name the dataset namespace and the table type, so a
                ' deserializer can map the XML to this typed table.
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
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class MORow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table, so column lookups need no cast each time.
            ''' </summary>
            Private tableMO As MODataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Table is set by the builder, so the cast holds for rows built by MODataTable.
                Me.tableMO = CType(Me.Table,MODataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MO() As Integer
                Get
                    Try 
                        ' A DBNull cell makes the cast throw InvalidCastException, which is
                        ' rethrown as StrongTypingException; call IsMONull first.
                        Return CType(Me(Me.tableMO.MOColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MO' in table 'MO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableMO.MOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NAIM() As String
                Get
                    Try 
                        ' Same rule as MO: a DBNull cell makes the read throw, so check IsNAIMNull
                        ' first.
                        Return CType(Me(Me.tableMO.NAIMColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'NAIM' in table 'MO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableMO.NAIMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMONull() As Boolean
                Return Me.IsNull(Me.tableMO.MOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMONull()
                ' Stores DBNull rather than 0, so IsMONull returns True and the MO getter throws
                ' until a value is set.
                Me(Me.tableMO.MOColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNAIMNull() As Boolean
                Return Me.IsNull(Me.tableMO.NAIMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNAIMNull()
                ' After this, IsNAIMNull returns True and reading NAIM throws.
                Me(Me.tableMO.NAIMColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        ''' <summary>
        ''' Passes the typed row and the DataRowAction to the MORow events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class MORowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As MORow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As MORow, ByVal action As System.Data.DataRowAction)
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Signature shared by the four MORow events of MODataTable.
        ''' </summary>
        Public Delegate Sub MORowChangeEventHandler(ByVal sender As Object, ByVal e As MORowChangeEvent)
    End Class
    
End Namespace
