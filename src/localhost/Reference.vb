' Calls a single parameterless SOAP web method and returns its answer as a typed DataSet with one
' table whose rows hold two integer columns and one string column. DOC takes its endpoint from
' application settings and passes calls through the base SOAP protocol. The call can block through
' CallDOC, or run asynchronously through CallDOCAsync, whose completion comes back as a
' CallDOCCompleted event carrying CallDOCCompletedEventArgs. The reply is deserialized into DOC1,
' which owns one DOCDataTable named DOC whose rows are DOCRow objects. DOC1 and DOCDataTable cache
' references to their table and columns, so each path that rebuilds the schema (deserialization,
' cloning, reading XML, removing a table) ends by calling InitVars to refresh those caches.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost
    
    ''' <summary>
    ''' Client proxy whose Url and UseDefaultCredentials are shadowed so that moving away from a
    ''' local endpoint turns off default credentials that were switched on automatically, while
    ''' leaving alone any credential choice the caller made.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DOCSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class DOC
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callback handed to InvokeAsync; it is created on the first async call and reused
        ''' afterwards, so all async calls on one instance share it.
        ''' </summary>
        Private CallDOCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically for a local
        ''' endpoint; it becomes True once the caller sets UseDefaultCredentials or the constructor
        ''' sees a non-local endpoint. The Url setter reads it to decide whether to turn the
        ''' credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings, and assigning through Me.Url runs the
            ' shadowed setter below rather than the base property directly.
            Me.Url = My.MySettings.Default.REGISTR_localhost_DOC
            ' A localhost endpoint on port 1024 or higher gets default credentials, with the flag
            ' left False so that a later move to a remote URL disables them again. Example: a
            ' settings URL on localhost port 1234 takes this branch; one on port 80 or another
            ' host takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any other endpoint counts as an explicit decision, so later Url changes never
                ' touch the credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are switched off only when all three hold: the current URL is local,
                ' default credentials were enabled automatically, and the new URL is not local.
                ' Moving from one local URL to another, or starting from a remote URL, leaves them
                ' unchanged.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Setting the base property, not the shadowed one, keeps the explicit flag
                    ' False.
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
                ' Any assignment by the caller, even of the current value, marks the choice as
                ' explicit, which stops the Url setter from overriding it later.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event CallDOCCompleted As CallDOCCompletedEventHandler
        
        ''' <summary>
        ''' Sends the request synchronously with no parameters and blocks until the reply arrives.
        ''' The attribute fixes the SOAP action and the wrapped literal request and response
        ''' elements, and the DOCResult child of the response is deserialized into DOC1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DOC", RequestElementName:="DOC", RequestNamespace:="http://tempuri.org/",  _
         ResponseElementName:="DOCResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
         ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallDOC() As <System.Xml.Serialization.XmlElementAttribute("DOCResult")> DOC1
            ' Invoke returns the deserialized return and out values in order, so the single return
            ' value is at index 0; a SOAP fault from the service surfaces as an exception thrown
            ' by Invoke.
            Dim results() As Object = Me.Invoke("CallDOC", New Object(-1) {})
            Return CType(results(0),DOC1)
        End Function
        
        Public Overloads Sub CallDOCAsync()
            ' Starts the call with Nothing as its user state.
            Me.CallDOCAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request without blocking. userState comes back in the completion event and is
        ''' the token that CancelAsync uses to pick this call.
        ''' </summary>
        Public Overloads Sub CallDOCAsync(ByVal userState As Object)
            ' The delegate is built once and kept, so repeated async calls do not allocate a new
            ' callback.
            If (Me.CallDOCOperationCompleted Is Nothing) Then
                Me.CallDOCOperationCompleted = AddressOf Me.OnCallDOCOperationCompleted
            End If
            Me.InvokeAsync("CallDOC", New Object(-1) {}, Me.CallDOCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes an async invocation and turns its generic completion
        ''' arguments into CallDOCCompletedEventArgs, whose Result throws if the call failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnCallDOCOperationCompleted(ByVal arg As Object)
            ' With no subscribers the results are dropped and nothing is raised.
            If (Not (Me.CallDOCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallDOCCompleted(Me, New CallDOCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes straight to the base class, which cancels a pending call started with the same
        ''' userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats a URL as local when its host equals localhost, compared case-insensitively, and
        ''' its port is at least 1024. Example: a URL on localhost port 8080 returns True; localhost
        ''' port 80 or any other host returns False. A missing URL returns False, while a non-empty
        ''' string that is not an absolute URI makes the Uri constructor throw.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Typed DataSet that carries the service's answer. It owns a single DOCDataTable and keeps a
    ''' cached reference to it in tableDOC, which InitVars refreshes whenever the tables collection
    ''' is rebuilt.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("DOC1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class DOC1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached reference to the table named DOC; it is Nothing after deserialization if the
        ''' incoming schema had no such table.
        ''' </summary>
        Private tableDOC As DOCDataTable
        
        ''' <summary>
        ''' Defaults to IncludeSchema, so serialized copies carry the full schema with the data.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket the schema setup, so the table and its columns are
            ' complete before initialization ends.
            Me.BeginInit
            Me.InitClass
            ' Handlers are attached after InitClass, so adding the DOC table there does not
            ' trigger them; from then on, removing a table or relation refreshes the cached
            ' reference.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Rebuilds the set from SerializationInfo. A binary payload has its tables restored by the
        ''' base class, while an XML payload carries a schema string that is read back here before
        ''' the data.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Passing False tells the base constructor not to build the schema itself, since this
            ' constructor does so below.
            MyBase.New(info, context, false)
            ' In binary format the base has already restored the tables, so only the cached table
            ' reference is refreshed; False skips refreshing the column references.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema travels as an XML string under the XmlSchema key.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            ' With IncludeSchema, the schema is read into a scratch DataSet, its DOC table is
            ' rewrapped as a DOCDataTable, the set-level properties are copied, and the rest is
            ' merged in; otherwise the schema is read straight into this instance.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' If the incoming schema has no DOC table, none is added here, and tableDOC ends
                ' up Nothing after InitVars.
                If (Not (ds.Tables("DOC")) Is Nothing) Then
                    MyBase.Tables.Add(New DOCDataTable(ds.Tables("DOC")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' The wrapping constructor copies no columns, so this Merge with
                ' MissingSchemaAction.Add is what brings DOC's columns, and any other tables, over
                ' from the scratch set.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Rows are loaded only after the schema exists, so this call has to stay after the
            ' schema branch.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Typed access to the single table; it returns the cached reference, so it is Nothing
        ''' until InitClass or InitVars has set it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property DOC() As DOCDataTable
            Get
                Return Me.tableDOC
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
        
        ''' <summary>
        ''' Hidden from designer serialization; the typed class rebuilds its tables itself.
        ''' </summary>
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
        ''' Called by the base DataSet when it must build the schema, so the typed table is created
        ''' the same way as in the public constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' After the base Clone copies the schema into a new instance, InitVars binds the clone's
        ''' cached fields to its own table and columns, and the serialization mode is copied over
        ''' explicitly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            Dim cln As DOC1 = CType(MyBase.Clone,DOC1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False stops the base class from serializing the tables collection as a
        ''' property value.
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
        ''' Loads the set from XML when it is read through IXmlSerializable, as when the SOAP reply
        ''' is deserialized.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' With an included schema, the XML (schema and data) goes into a scratch DataSet whose
            ' DOC table is rewrapped and merged in, as in the serialization constructor; otherwise
            ' the XML is read straight into this instance over its existing schema.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset clears all existing tables and relations, so the merged schema replaces
                ' the current one instead of adding to it.
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("DOC")) Is Nothing) Then
                    MyBase.Tables.Add(New DOCDataTable(ds.Tables("DOC")))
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
                ' Reading can add or replace tables, so the cached references are refreshed
                ' afterwards.
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces this set's schema as an XmlSchema object by writing it to memory and parsing it
        ''' back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' The stream is rewound so the reader starts at the first written byte instead of the
            ' end.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Refreshes both the table reference and the table's column references.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' A missing table yields Nothing; a plain DataTable named DOC in place of a
            ' DOCDataTable makes this cast throw.
            Me.tableDOC = CType(MyBase.Tables("DOC"),DOCDataTable)
            If (initTable = true) Then
                If (Not (Me.tableDOC) Is Nothing) Then
                    Me.tableDOC.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the set-level schema properties and creates the single table; callers wrap it in
        ''' BeginInit and EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "DOC1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/DOC1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableDOC = New DOCDataTable()
            MyBase.Tables.Add(Me.tableDOC)
        End Sub
        
        ''' <summary>
        ''' Returning False keeps the DOC property from being written as a designer property value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeDOC() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Only removals are handled, so a removed table does not stay cached; additions are picked
        ''' up by the explicit InitVars calls on each rebuild path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider named by the XmlSchemaProvider attribute on the class. It adds the full
        ''' DataSet schema to xs and describes DOC1 as a sequence holding one element of any kind
        ''' from the set's namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A throwaway instance supplies both the schema and the namespace.
            Dim ds As DOC1 = New DOC1()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Delegate Sub DOCRowChangeEventHandler(ByVal sender As Object, ByVal e As DOCRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class DOCDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Cached column references, set by InitClass when the table is built fresh or by
            ''' InitVars when the columns arrive some other way.
            ''' </summary>
            Private columnKOD As System.Data.DataColumn
            
            Private columnKOD_MSK As System.Data.DataColumn
            
            Private columnNAME As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "DOC"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from table; no columns or rows are copied here, and
            ''' DOC1 merges them in afterwards. Case sensitivity, locale and namespace are set only
            ''' where they differ from the owning DataSet, so otherwise they keep following the
            ''' DataSet. table must belong to a DataSet, since its DataSet property is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names.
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
            ''' The base restores columns and rows from info; InitVars then binds the cached column
            ''' fields by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KODColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKOD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_MSKColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKOD_MSK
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
            
            ''' <summary>
            ''' Rows are indexed by position, and an index outside 0 to Count minus 1 throws from
            ''' the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As DOCRow
                Get
                    Return CType(Me.Rows(index),DOCRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised by the overrides below after the
            ''' base handling has run.
            ''' </summary>
            Public Event DOCRowChanging As DOCRowChangeEventHandler
            
            Public Event DOCRowChanged As DOCRowChangeEventHandler
            
            Public Event DOCRowDeleting As DOCRowChangeEventHandler
            
            Public Event DOCRowDeleted As DOCRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddDOCRow(ByVal row As DOCRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddDOCRow(ByVal KOD As Integer, ByVal KOD_MSK As Integer, ByVal NAME As String) As DOCRow
                Dim rowDOCRow As DOCRow = CType(Me.NewRow,DOCRow)
                ' The array order must match the column order set in InitClass: KOD, KOD_MSK,
                ' NAME. Example: AddDOCRow(5, 7, "x") gives KOD 5, KOD_MSK 7 and NAME "x".
                Dim columnValuesArray() As Object = New Object() {KOD, KOD_MSK, NAME}
                rowDOCRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowDOCRow)
                Return rowDOCRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, and InitVars binds the
                ' copy's cached column fields to its own columns.
                Dim cln As DOCDataTable = CType(MyBase.Clone,DOCDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New DOCDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnKOD = MyBase.Columns("KOD")
                Me.columnKOD_MSK = MyBase.Columns("KOD_MSK")
                Me.columnNAME = MyBase.Columns("NAME")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnKOD = New System.Data.DataColumn("KOD", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD)
                Me.columnKOD_MSK = New System.Data.DataColumn("KOD_MSK", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_MSK)
                Me.columnNAME = New System.Data.DataColumn("NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME)
                ' NAME values longer than 255 characters are rejected when stored.
                Me.columnNAME.MaxLength = 255
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewDOCRow() As DOCRow
                Return CType(Me.NewRow,DOCRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New DOCRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(DOCRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.DOCRowChangedEvent) Is Nothing) Then
                    RaiseEvent DOCRowChanged(Me, New DOCRowChangeEvent(CType(e.Row,DOCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.DOCRowChangingEvent) Is Nothing) Then
                    RaiseEvent DOCRowChanging(Me, New DOCRowChangeEvent(CType(e.Row,DOCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.DOCRowDeletedEvent) Is Nothing) Then
                    RaiseEvent DOCRowDeleted(Me, New DOCRowChangeEvent(CType(e.Row,DOCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.DOCRowDeletingEvent) Is Nothing) Then
                    RaiseEvent DOCRowDeleting(Me, New DOCRowChangeEvent(CType(e.Row,DOCRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveDOCRow(ByVal row As DOCRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DOC1 = New DOC1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue marks the schema particle as unbounded.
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
                attribute2.FixedValue = "DOCDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class DOCRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, cast once at construction so the accessors below can reach the typed
            ''' column references.
            ''' </summary>
            Private tableDOC As DOCDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableDOC = CType(Me.Table,DOCDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableDOC.KODColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KOD' in table 'DOC' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the value through the column indexer, which raises the table's
                    ' row-change events.
                    Me(Me.tableDOC.KODColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_MSK() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableDOC.KOD_MSKColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KOD_MSK' in table 'DOC' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableDOC.KOD_MSKColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableDOC.NAMEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'NAME' in table 'DOC' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableDOC.NAMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKODNull() As Boolean
                Return Me.IsNull(Me.tableDOC.KODColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKODNull()
                ' DBNull is the only way to clear this integer column, since the typed setter
                ' takes a plain Integer.
                Me(Me.tableDOC.KODColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_MSKNull() As Boolean
                Return Me.IsNull(Me.tableDOC.KOD_MSKColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_MSKNull()
                Me(Me.tableDOC.KOD_MSKColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNAMENull() As Boolean
                Return Me.IsNull(Me.tableDOC.NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNAMENull()
                Me(Me.tableDOC.NAMEColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class DOCRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row and action are captured when the event is raised and are read-only afterwards.
            ''' </summary>
            Private eventRow As DOCRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As DOCRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As DOCRow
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
    Public Delegate Sub CallDOCCompletedEventHandler(ByVal sender As Object, ByVal e As CallDOCCompletedEventArgs)
    
    ''' <summary>
    ''' Completion arguments for the async call; the raw results array is kept and cast only when
    ''' Result is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CallDOCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Error, cancellation and user state go to the base class, which is what
        ''' RaiseExceptionIfNecessary checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DOC1
            Get
                ' Throws if the call failed or was cancelled, so callers check Error and Cancelled
                ' before reading Result.
                Me.RaiseExceptionIfNecessary
                ' The returned DataSet is the first element of the results array.
                Return CType(Me.results(0),DOC1)
            End Get
        End Property
    End Class
End Namespace
