' A SOAP client calls a remote operation that takes no arguments and returns a typed DataSet,
' STATUS1, holding a single table named STATUS with the columns ID, STATUS and STATUS_PRIKAZ. The
' proxy class STATUS sends the request either synchronously through Invoke or asynchronously
' through InvokeAsync. In the asynchronous case a completion callback wraps the outcome in
' CallSTATUSCompletedEventArgs and raises CallSTATUSCompleted. STATUS1 and its nested table and
' row types rebuild their strongly typed fields through InitVars whenever the data is
' deserialized, cloned, read from XML or has a table removed. Code that reads typed members must
' therefore run only after InitVars has re-bound the column and table fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost11
    
    ''' <summary>
    ''' Proxy for the service binding named in the attribute; the base SoapHttpClientProtocol does
    ''' the HTTP transport and the XML (de)serialization, and this class adds the endpoint setup and
    ''' a credentials rule tied to the URL.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="STATUSSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class STATUS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate created on the first asynchronous call and then reused by every
        ''' later one, so repeated CallSTATUSAsync calls share a single delegate instance.
        ''' </summary>
        Private CallSTATUSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the credentials came from the local-endpoint rule in the constructor;
        ''' in that state the Url setter may switch default credentials off again when the URL moves
        ''' to a non-local host.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigns through the shadowing Url property below, so its credential check also runs
            ' during construction.
            Me.Url = My.MySettings.Default.REGISTR_localhost11_STATUS
            ' A host of localhost on port 1024 or higher turns default credentials on but leaves
            ' them marked as implicit; any other endpoint marks them explicit, so the Url setter
            ' will never change them later.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base member without overriding it, so the credential rule runs only
        ''' when the object is accessed through a reference typed as STATUS, not through a
        ''' SoapHttpClientProtocol reference.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three must hold: the current URL is local, the credentials were not set
                ' explicitly, and the new URL is not local. Example: moving from localhost port
                ' 8080 to a remote host with the flag still False resets UseDefaultCredentials to
                ' False; the base property is used so the flag itself stays False.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property marks the credentials as explicit, after which
        ''' later Url changes never touch them.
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
        Public Event CallSTATUSCompleted As CallSTATUSCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/STATUS", RequestElementName:="STATUS", RequestNamespace:="http://tempuri.org/", ResponseElementName:="STATUSResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallSTATUS() As <System.Xml.Serialization.XmlElementAttribute("STATUSResult")> STATUS1
            ' The name passed to Invoke must match this method's name so the base class can find
            ' its SOAP attribute metadata; the empty array reflects the operation having no
            ' parameters, and element 0 of the result holds the deserialized STATUSResult element.
            Dim results() As Object = Me.Invoke("CallSTATUS", New Object(-1) {})
            Return CType(results(0),STATUS1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CallSTATUSAsync()
            ' Uses Nothing as the user state, so the caller cannot tell this call apart from other
            ' calls made with a Nothing state.
            Me.CallSTATUSAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CallSTATUSAsync(ByVal userState As Object)
            If (Me.CallSTATUSOperationCompleted Is Nothing) Then
                Me.CallSTATUSOperationCompleted = AddressOf Me.OnCallSTATUSOperationCompleted
            End If
            ' Returns at once; when the request finishes, the base class posts the shared callback
            ' with an InvokeCompletedEventArgs that carries the results, any error, the cancel
            ' flag and the user state.
            Me.InvokeAsync("CallSTATUS", New Object(-1) {}, Me.CallSTATUSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous call finishes. CallSTATUSCompletedEvent is the backing field
        ''' Visual Basic creates for the event, so with no subscribers the result and any error are
        ''' dropped silently.
        ''' </summary>
        Private Sub OnCallSTATUSOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallSTATUSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is handed over unread; an error is not thrown here but
                ' stays in the event arguments until Result is read.
                RaiseEvent CallSTATUSCompleted(Me, New CallSTATUSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending asynchronous call that was started with the same userState
            ' object.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Counts a URL as local only when its host equals localhost, ignoring case, and its port
        ''' is at least 1024. Example: localhost on port 80 returns False. A Nothing URL returns
        ''' False, while a relative or malformed string makes the Uri constructor throw
        ''' UriFormatException.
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
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("STATUS1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class STATUS1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Typed handle to the table named STATUS inside Tables; InitVars refreshes it, and it is
        ''' Nothing whenever no table with that name is present.
        ''' </summary>
        Private tableSTATUS As STATUSDataTable
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode, defaulting to IncludeSchema so
        ''' that serialized output carries the schema with the data.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' InitClass runs between BeginInit and EndInit; the handlers are attached only
            ' afterwards, so adding the table during setup does not reach SchemaChanged.
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Passes False so the base class does not build the schema itself; the branches below
            ' do that work.
            MyBase.New(info, context, false)
            ' In binary form the base class has already restored the tables, so only the table
            ' field is re-bound, and False skips the column re-bind that the table's own
            ' deserialization constructor performs.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' In the XML path the schema arrives as a string stored under the key XmlSchema.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With schema included, the schema is loaded into a scratch DataSet and a typed table
            ' is created from it; that constructor copies only table-level settings, so the Merge
            ' with MissingSchemaAction.Add is what brings in the columns before InitVars binds the
            ' fields.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("STATUS")) Is Nothing) Then
                    MyBase.Tables.Add(New STATUSDataTable(ds.Tables("STATUS")))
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
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the schema exists, because GetSerializationData fills
            ' the tables already in place.
            Me.GetSerializationData(info, context)
            ' Attached last so that tables added during deserialization do not trigger
            ' SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property STATUS() As STATUSDataTable
            Get
                ' May return Nothing after deserialization or an XML read whose schema has no
                ' table named STATUS.
                Return Me.tableSTATUS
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
            ' The base Clone copies the schema into a new STATUS1; InitVars then points the copy's
            ' field at the copy's own table instead of leaving it unbound, and the copy keeps this
            ' instance's serialization mode.
            Dim cln As STATUS1 = CType(MyBase.Clone,STATUS1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' With schema included, Reset clears the current tables, and the Remove notification
            ' it raises makes SchemaChanged set the field to Nothing. The data is then read into a
            ' scratch DataSet and rebuilt here in the same way as in the deserialization
            ' constructor.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet
                ds.ReadXml(reader)
                If (Not (ds.Tables("STATUS")) Is Nothing) Then
                    MyBase.Tables.Add(New STATUSDataTable(ds.Tables("STATUS")))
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
                ' Without an inline schema the XML is read into the existing table structure, and
                ' InitVars then re-binds the fields.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
            ' Writes the current schema into memory; Position is reset to 0 so XmlSchema.Read
            ' starts at the beginning rather than at the end of what was written.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            ' Convenience overload that also re-binds the table's column fields.
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Looks up the table by name; if it is absent the field becomes Nothing, and if a
            ' table of that name exists but is not a STATUSDataTable the cast throws
            ' InvalidCastException.
            Me.tableSTATUS = CType(MyBase.Tables("STATUS"),STATUSDataTable)
            If (initTable = true) Then
                If (Not (Me.tableSTATUS) Is Nothing) Then
                    Me.tableSTATUS.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Fixed schema: dataset name, namespace, constraints on, schema included in
            ' serialization, and a single STATUS table.
            Me.DataSetName = "STATUS1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/STATUS1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableSTATUS = New STATUSDataTable
            MyBase.Tables.Add(Me.tableSTATUS)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeSTATUS() As Boolean
            ' Returns False so designer serialization never writes out the STATUS property.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals matter, because every code path that adds tables calls InitVars
            ' itself; after a removal the field must not keep pointing at a table that is gone.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As STATUS1 = New STATUS1
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        ''' <summary>
        ''' Signature shared by the four typed row events raised by STATUSDataTable.
        ''' </summary>
        Public Delegate Sub STATUSRowChangeEventHandler(ByVal sender As Object, ByVal e As STATUSRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class STATUSDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Cached column references; InitClass fills them when the schema is built and InitVars
            ''' fills them when columns already exist.
            ''' </summary>
            Private columnID As System.Data.DataColumn
            
            Private columnSTATUS As System.Data.DataColumn
            
            Private columnSTATUS_PRIKAZ As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass so the table already carries its name while
                ' the columns are being added.
                Me.TableName = "STATUS"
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
                ' Locales are compared by their culture name string, so two different CultureInfo
                ' objects with the same name count as equal here.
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
                ' The base constructor restores the columns and rows, so only the cached column
                ' fields need binding.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSTATUS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUS_PRIKAZColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSTATUS_PRIKAZ
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows in the Deleted state until their changes are
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As STATUSRow
                Get
                    ' Cast succeeds because NewRowFromBuilder makes every row a STATUSRow; an
                    ' index outside the row range throws from Rows.
                    Return CType(Me.Rows(index),STATUSRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events fire after the base DataTable events with the same meaning and are
            ''' skipped when nobody has subscribed.
            ''' </summary>
            Public Event STATUSRowChanging As STATUSRowChangeEventHandler
            
            Public Event STATUSRowChanged As STATUSRowChangeEventHandler
            
            Public Event STATUSRowDeleting As STATUSRowChangeEventHandler
            
            Public Event STATUSRowDeleted As STATUSRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddSTATUSRow(ByVal row As STATUSRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddSTATUSRow(ByVal ID As Integer, ByVal STATUS As String, ByVal STATUS_PRIKAZ As Integer) As STATUSRow
                ' The values go positionally into ItemArray, so their order must match the column
                ' order in InitClass: ID, STATUS, STATUS_PRIKAZ. Example: (5, "x", 2) sets ID=5,
                ' STATUS="x", STATUS_PRIKAZ=2, while a STATUS longer than 80 characters is
                ' rejected with an ArgumentException.
                Dim rowSTATUSRow As STATUSRow = CType(Me.NewRow,STATUSRow)
                Dim columnValuesArray() As Object = New Object() {ID, STATUS, STATUS_PRIKAZ}
                rowSTATUSRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowSTATUSRow)
                Return rowSTATUSRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Enumerates the same DataRow objects as Rows, including rows in the Deleted
                ' state, each of which is a STATUSRow.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the columns by name, so InitVars must re-bind the cached
                ' column fields to the clone's own columns.
                Dim cln As STATUSDataTable = CType(MyBase.Clone,STATUSDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Lets base Clone and Copy create a typed table instead of a plain DataTable.
                Return New STATUSDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Looks up columns by name; a missing column leaves its field Nothing, and typed
                ' row access through that field then fails.
                Me.columnID = MyBase.Columns("ID")
                Me.columnSTATUS = MyBase.Columns("STATUS")
                Me.columnSTATUS_PRIKAZ = MyBase.Columns("STATUS_PRIKAZ")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' ID and STATUS_PRIKAZ are Integer columns and STATUS is a String column, all
                ' mapped as XML elements; the 80-character limit on STATUS is set after the column
                ' has been added.
                Me.columnID = New System.Data.DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnSTATUS = New System.Data.DataColumn("STATUS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnSTATUS_PRIKAZ = New System.Data.DataColumn("STATUS_PRIKAZ", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS_PRIKAZ)
                Me.columnSTATUS.MaxLength = 80
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewSTATUSRow() As STATUSRow
                ' Returns a detached row with every column DBNull; it joins the table only when
                ' passed to AddSTATUSRow.
                Return CType(Me.NewRow,STATUSRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' DataTable calls this for each row it creates, which is why every cast to
                ' STATUSRow in this file succeeds.
                Return New STATUSRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(STATUSRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers see the change
                ' before typed STATUSRowChanged subscribers; the other three overrides below
                ' follow the same order.
                MyBase.OnRowChanged(e)
                If (Not (Me.STATUSRowChangedEvent) Is Nothing) Then
                    RaiseEvent STATUSRowChanged(Me, New STATUSRowChangeEvent(CType(e.Row,STATUSRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.STATUSRowChangingEvent) Is Nothing) Then
                    RaiseEvent STATUSRowChanging(Me, New STATUSRowChangeEvent(CType(e.Row,STATUSRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.STATUSRowDeletedEvent) Is Nothing) Then
                    RaiseEvent STATUSRowDeleted(Me, New STATUSRowChangeEvent(CType(e.Row,STATUSRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.STATUSRowDeletingEvent) Is Nothing) Then
                    RaiseEvent STATUSRowDeleting(Me, New STATUSRowChangeEvent(CType(e.Row,STATUSRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveSTATUSRow(ByVal row As STATUSRow)
                ' Rows.Remove drops the row from the collection at once, unlike DataRow.Delete,
                ' which only marks it as Deleted until changes are accepted.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As STATUS1 = New STATUS1
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "STATUSDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class STATUSRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Owning table cached at construction so the property accessors can reach the typed
            ''' column references without a cast on each access.
            ''' </summary>
            Private tableSTATUS As STATUSDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The row builder has already attached the row to its table, and that table is a
                ' STATUSDataTable because only its NewRowFromBuilder creates this type.
                Me.tableSTATUS = CType(Me.Table,STATUSDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Integer
                Get
                    Try 
                        ' A DBNull value cannot be cast to Integer, so the InvalidCastException is
                        ' rethrown as StrongTypingException. Example: a row from NewSTATUSRow
                        ' whose ID was never set throws here, so callers check IsIDNull first.
                        Return CType(Me(Me.tableSTATUS.IDColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ID' in table 'STATUS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigns through the row indexer, so the column's type, constraints and
                    ' change events apply.
                    Me(Me.tableSTATUS.IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS() As String
                Get
                    Try 
                        ' Same DBNull rule as ID; a Nothing string cannot be told apart from
                        ' DBNull here, so IsSTATUSNull has to be used instead.
                        Return CType(Me(Me.tableSTATUS.STATUSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'STATUS' in table 'STATUS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A value longer than 80 characters is rejected by the column's MaxLength.
                    Me(Me.tableSTATUS.STATUSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS_PRIKAZ() As Integer
                Get
                    Try 
                        ' Same DBNull rule as ID; call IsSTATUS_PRIKAZNull before reading.
                        Return CType(Me(Me.tableSTATUS.STATUS_PRIKAZColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'STATUS_PRIKAZ' in table 'STATUS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSTATUS.STATUS_PRIKAZColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIDNull() As Boolean
                ' Checks for DBNull in the ID column; this is the safe test to run before reading
                ' the typed ID property.
                Return Me.IsNull(Me.tableSTATUS.IDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIDNull()
                ' Stores DBNull, which the column accepts because AllowDBNull was left at its
                ' default of True; reading ID afterwards throws until a value is set again.
                Me(Me.tableSTATUS.IDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUSNull() As Boolean
                Return Me.IsNull(Me.tableSTATUS.STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUSNull()
                Me(Me.tableSTATUS.STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUS_PRIKAZNull() As Boolean
                Return Me.IsNull(Me.tableSTATUS.STATUS_PRIKAZColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUS_PRIKAZNull()
                Me(Me.tableSTATUS.STATUS_PRIKAZColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class STATUSRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' The row and the action are captured at construction and exposed read-only, so a
            ''' handler cannot swap the row it was given.
            ''' </summary>
            Private eventRow As STATUSRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As STATUSRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As STATUSRow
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
    Public Delegate Sub CallSTATUSCompletedEventHandler(ByVal sender As Object, ByVal e As CallSTATUSCompletedEventArgs)
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CallSTATUSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Receives the raw results from the proxy's completion callback; the error and cancel
        ''' state go to AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As STATUS1
            Get
                ' Throws InvalidOperationException if the call was cancelled, or a
                ' TargetInvocationException wrapping Error if it failed, so handlers should check
                ' Error and Cancelled before reading Result. Element 0 is the returned STATUS1.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),STATUS1)
            End Get
        End Property
    End Class
End Namespace
