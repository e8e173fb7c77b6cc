' A SOAP client proxy for a remote service with six operations. Each operation has a blocking
' method that calls Invoke and casts the first result, and two Async overloads that call
' InvokeAsync with a cached callback; that callback raises the matching Completed event. Url and
' UseDefaultCredentials are shadowed so a flag can record whether credentials were chosen
' explicitly. While they were not, moving the URL from a local endpoint to a non-local one turns
' default credentials back off. The constructor reads the endpoint from application settings and
' sets that flag, so the proxy is ready to call once it returns.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost7
    
    ''' <summary>
    ''' The binding attribute names the SOAP binding these operations belong to, and
    ''' DebuggerStepThrough makes the debugger step over the proxy's members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PERSONASoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class PERSONA
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the completion delegate for this operation's async calls; it stays Nothing until
        ''' the first async call, after which every later call reuses the same delegate.
        ''' </summary>
        Private REGPERSONA_GETOperationCompleted As System.Threading.SendOrPostCallback
        
        Private REGPERSONA_MOOperationCompleted As System.Threading.SendOrPostCallback
        
        Private REGPERSONA_MCODOperationCompleted As System.Threading.SendOrPostCallback
        
        Private REGPERSONA_UPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private REGPERSONAIZM_UPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private REGPERS_FIOSSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has set UseDefaultCredentials or the configured URL was not local
        ''' at construction; the Url setter only clears default credentials while this is False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' This goes through the shadowed Url setter, whose credential reset only happens when
            ' the previous URL was local.
            Me.Url = My.MySettings.Default.REGISTR_localhost7_PERSONA
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must follow the line above, because the shadowed UseDefaultCredentials setter
                ' always marks the flag True; resetting it lets a later move to a remote URL undo
                ' the automatic choice.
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
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned after the check because the check needs the previous URL.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment, even False, counts as explicit, so later Url changes stop
                ' adjusting credentials.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event REGPERSONA_GETCompleted As REGPERSONA_GETCompletedEventHandler
        
        '''<remarks/>
        Public Event REGPERSONA_MOCompleted As REGPERSONA_MOCompletedEventHandler
        
        '''<remarks/>
        Public Event REGPERSONA_MCODCompleted As REGPERSONA_MCODCompletedEventHandler
        
        '''<remarks/>
        Public Event REGPERSONA_UPCompleted As REGPERSONA_UPCompletedEventHandler
        
        '''<remarks/>
        Public Event REGPERSONAIZM_UPCompleted As REGPERSONAIZM_UPCompletedEventHandler
        
        '''<remarks/>
        Public Event REGPERS_FIOSSCompleted As REGPERS_FIOSSCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REGPERSONA_GET", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REGPERSONA_GET() As REGPERSONA1
            ' New Object(-1) {} is an empty argument array because this operation takes no inputs.
            ' Invoke builds a wrapped, literal request from the attribute above and returns the
            ' response parts, with the return value in element 0.
            Dim results() As Object = Me.Invoke("REGPERSONA_GET", New Object(-1) {})
            Return CType(results(0),REGPERSONA1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REGPERSONA_GETAsync()
            ' Starts the call with no userState, so CancelAsync cannot single it out by a state
            ' object.
            Me.REGPERSONA_GETAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REGPERSONA_GETAsync(ByVal userState As Object)
            ' The delegate is created on first use only and then kept in the field for every later
            ' call.
            If (Me.REGPERSONA_GETOperationCompleted Is Nothing) Then
                Me.REGPERSONA_GETOperationCompleted = AddressOf Me.OnREGPERSONA_GETOperationCompleted
            End If
            ' Returns at once; when the response arrives, the cached callback below receives
            ' InvokeCompletedEventArgs carrying results, error, cancel flag and the userState
            ' passed here.
            Me.InvokeAsync("REGPERSONA_GET", New Object(-1) {}, Me.REGPERSONA_GETOperationCompleted, userState)
        End Sub
        
        Private Sub OnREGPERSONA_GETOperationCompleted(ByVal arg As Object)
            ' Reads the event's backing field; with no handler attached, the completed result,
            ' including any error, is dropped silently.
            If (Not (Me.REGPERSONA_GETCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the untyped completion data in the operation's own event-args type so
                ' handlers can read a typed result.
                RaiseEvent REGPERSONA_GETCompleted(Me, New REGPERSONA_GETCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REGPERSONA_MO", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REGPERSONA_MO(ByVal param1 As String) As REGPERSONA_MO1
            ' The single string is sent as the operation's only request parameter; a Nothing
            ' result comes back from CType as Nothing.
            Dim results() As Object = Me.Invoke("REGPERSONA_MO", New Object() {param1})
            Return CType(results(0),REGPERSONA_MO1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REGPERSONA_MOAsync(ByVal param1 As String)
            ' Same as the two-argument overload with a Nothing userState.
            Me.REGPERSONA_MOAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REGPERSONA_MOAsync(ByVal param1 As String, ByVal userState As Object)
            If (Me.REGPERSONA_MOOperationCompleted Is Nothing) Then
                Me.REGPERSONA_MOOperationCompleted = AddressOf Me.OnREGPERSONA_MOOperationCompleted
            End If
            ' Same async pattern as REGPERSONA_GETAsync, with param1 as the only request argument.
            Me.InvokeAsync("REGPERSONA_MO", New Object() {param1}, Me.REGPERSONA_MOOperationCompleted, userState)
        End Sub
        
        Private Sub OnREGPERSONA_MOOperationCompleted(ByVal arg As Object)
            If (Not (Me.REGPERSONA_MOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached; otherwise the result is discarded.
                RaiseEvent REGPERSONA_MOCompleted(Me, New REGPERSONA_MOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REGPERSONA_MCOD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REGPERSONA_MCOD(ByVal param1 As String) As REGPERSONA_MCOD1
            ' Mirrors REGPERSONA_MO: one string goes out and the first response element is cast to
            ' REGPERSONA_MCOD1.
            Dim results() As Object = Me.Invoke("REGPERSONA_MCOD", New Object() {param1})
            Return CType(results(0),REGPERSONA_MCOD1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REGPERSONA_MCODAsync(ByVal param1 As String)
            Me.REGPERSONA_MCODAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REGPERSONA_MCODAsync(ByVal param1 As String, ByVal userState As Object)
            If (Me.REGPERSONA_MCODOperationCompleted Is Nothing) Then
                Me.REGPERSONA_MCODOperationCompleted = AddressOf Me.OnREGPERSONA_MCODOperationCompleted
            End If
            ' The operation name string must match the one in the method's attribute, since
            ' InvokeAsync looks the method up by this name.
            Me.InvokeAsync("REGPERSONA_MCOD", New Object() {param1}, Me.REGPERSONA_MCODOperationCompleted, userState)
        End Sub
        
        Private Sub OnREGPERSONA_MCODOperationCompleted(ByVal arg As Object)
            If (Not (Me.REGPERSONA_MCODCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data unchanged into the typed args for this operation.
                RaiseEvent REGPERSONA_MCODCompleted(Me, New REGPERSONA_MCODCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REGPERSONA_UP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REGPERSONA_UP(ByVal param1 As REGPERSONA1) As REGPERSONA1
            ' Sends the whole REGPERSONA1 object, serialized as XML, and returns a newly
            ' deserialized REGPERSONA1 from the response rather than the instance that was passed
            ' in.
            Dim results() As Object = Me.Invoke("REGPERSONA_UP", New Object() {param1})
            Return CType(results(0),REGPERSONA1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REGPERSONA_UPAsync(ByVal param1 As REGPERSONA1)
            Me.REGPERSONA_UPAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REGPERSONA_UPAsync(ByVal param1 As REGPERSONA1, ByVal userState As Object)
            If (Me.REGPERSONA_UPOperationCompleted Is Nothing) Then
                Me.REGPERSONA_UPOperationCompleted = AddressOf Me.OnREGPERSONA_UPOperationCompleted
            End If
            ' param1 is serialized when the request is built; changes made to it while the request
            ' is being built may end up in what is sent.
            Me.InvokeAsync("REGPERSONA_UP", New Object() {param1}, Me.REGPERSONA_UPOperationCompleted, userState)
        End Sub
        
        Private Sub OnREGPERSONA_UPOperationCompleted(ByVal arg As Object)
            If (Not (Me.REGPERSONA_UPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent REGPERSONA_UPCompleted(Me, New REGPERSONA_UPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REGPERSONAIZM_UP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REGPERSONAIZM_UP(ByVal param1 As REGPERSONA1) As REGPERSONA1
            ' Same request and response shape as REGPERSONA_UP, under a different operation name.
            Dim results() As Object = Me.Invoke("REGPERSONAIZM_UP", New Object() {param1})
            Return CType(results(0),REGPERSONA1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REGPERSONAIZM_UPAsync(ByVal param1 As REGPERSONA1)
            Me.REGPERSONAIZM_UPAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REGPERSONAIZM_UPAsync(ByVal param1 As REGPERSONA1, ByVal userState As Object)
            If (Me.REGPERSONAIZM_UPOperationCompleted Is Nothing) Then
                Me.REGPERSONAIZM_UPOperationCompleted = AddressOf Me.OnREGPERSONAIZM_UPOperationCompleted
            End If
            ' Uses its own cached delegate field, so completions of this operation never raise
            ' REGPERSONA_UPCompleted.
            Me.InvokeAsync("REGPERSONAIZM_UP", New Object() {param1}, Me.REGPERSONAIZM_UPOperationCompleted, userState)
        End Sub
        
        Private Sub OnREGPERSONAIZM_UPOperationCompleted(ByVal arg As Object)
            If (Not (Me.REGPERSONAIZM_UPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent REGPERSONAIZM_UPCompleted(Me, New REGPERSONAIZM_UPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REGPERS_FIOSS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REGPERS_FIOSS(ByVal param1 As String, ByVal param2 As String, ByVal param3 As String, ByVal param4 As String) As REGPERS_FIOSS1
            ' The four strings are matched to request elements by position, so the order param1
            ' through param4 must match the service's parameter order.
            Dim results() As Object = Me.Invoke("REGPERS_FIOSS", New Object() {param1, param2, param3, param4})
            Return CType(results(0),REGPERS_FIOSS1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REGPERS_FIOSSAsync(ByVal param1 As String, ByVal param2 As String, ByVal param3 As String, ByVal param4 As String)
            Me.REGPERS_FIOSSAsync(param1, param2, param3, param4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REGPERS_FIOSSAsync(ByVal param1 As String, ByVal param2 As String, ByVal param3 As String, ByVal param4 As String, ByVal userState As Object)
            If (Me.REGPERS_FIOSSOperationCompleted Is Nothing) Then
                Me.REGPERS_FIOSSOperationCompleted = AddressOf Me.OnREGPERS_FIOSSOperationCompleted
            End If
            ' Same positional order as the blocking call; swapping arguments here would send
            ' values under the wrong element names.
            Me.InvokeAsync("REGPERS_FIOSS", New Object() {param1, param2, param3, param4}, Me.REGPERS_FIOSSOperationCompleted, userState)
        End Sub
        
        Private Sub OnREGPERS_FIOSSOperationCompleted(ByVal arg As Object)
            If (Not (Me.REGPERS_FIOSSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The userState passed to the Async overload comes back here so a handler can tell
                ' concurrent calls apart.
                RaiseEvent REGPERS_FIOSSCompleted(Me, New REGPERS_FIOSSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending async call started with this same userState; the cancelled
            ' call's Completed event then reports Cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL counts as local: host localhost, compared case-insensitively, on a
        ''' port of 1024 or above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Nothing or String.Empty is treated as not local, without parsing.
                Return false
            End If
            ' New Uri throws on relative or malformed text, and that exception propagates out of
            ' the Url setter and the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
