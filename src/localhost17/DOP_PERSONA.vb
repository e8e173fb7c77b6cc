' Calls a SOAP service over HTTP through five remote operations. Each operation has a blocking
' form that returns the typed result and a non-blocking form that raises a matching Completed
' event when the call finishes. The constructor reads the endpoint from application settings. If
' that endpoint is a local address, default Windows credentials are switched on automatically. The
' shadowed Url and UseDefaultCredentials properties share the useDefaultCredentialsSetExplicitly
' flag, so that this automatic setting is undone when the URL moves to a non-local host, unless
' the caller has set credentials themselves.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost17
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DOP_PERSONASoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class DOP_PERSONA
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these five callback fields stays Nothing until its operation's first async call,
        ''' which creates the delegate once for reuse on later calls.
        ''' </summary>
        Private REG_PERSONA_VKLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private REG_PERSONA_VKL_MOOperationCompleted As System.Threading.SendOrPostCallback
        
        Private REG_PERSONA_VKL_MCODOperationCompleted As System.Threading.SendOrPostCallback
        
        Private REG_PERSONA_OTKREPL_GETOperationCompleted As System.Threading.SendOrPostCallback
        
        Private REG_PERSONA_OTKREPL_PUTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor itself turned default credentials on for a local
        ''' endpoint. Any other path sets it true, and the Url setter then never touches
        ''' credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigning Me.Url goes through the shadowed setter below, not directly to the base
            ' property.
            Me.Url = My.MySettings.Default.REGISTR_localhost17_DOP_PERSONA
            ' Example: a settings URL on host localhost, port 8080, switches default credentials
            ' on and leaves the flag false, so a later move to a remote host can switch them back
            ' off.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the credentials stay as the base class has them, and
                ' marking the flag true stops the Url setter from ever changing them.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old URL is local, the credentials were set
                ' automatically, and the new URL is not local. Moving from localhost:8080 to a
                ' remote host clears credentials, but moving from localhost:8080 to localhost:9090
                ' keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly, because the shadowed setter would mark the flag as
                    ' explicitly set.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the check must read the old
                ' value from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment by a caller, even of the current value, counts as explicit, and
                ' from then on a Url change leaves credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event REG_PERSONA_VKLCompleted As REG_PERSONA_VKLCompletedEventHandler
        
        '''<remarks/>
        Public Event REG_PERSONA_VKL_MOCompleted As REG_PERSONA_VKL_MOCompletedEventHandler
        
        '''<remarks/>
        Public Event REG_PERSONA_VKL_MCODCompleted As REG_PERSONA_VKL_MCODCompletedEventHandler
        
        '''<remarks/>
        Public Event REG_PERSONA_OTKREPL_GETCompleted As REG_PERSONA_OTKREPL_GETCompletedEventHandler
        
        '''<remarks/>
        Public Event REG_PERSONA_OTKREPL_PUTCompleted As REG_PERSONA_OTKREPL_PUTCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REG_PERSONA_VKL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REG_PERSONA_VKL() As <System.Xml.Serialization.XmlElementAttribute("REG_PERSONA_VKLResult")> REG_PERSONA_VKL1
            ' The empty array means the operation takes no parameters. Invoke blocks until the
            ' response is deserialized, and element 0 holds the return value. A SOAP fault or
            ' transport failure surfaces as an exception from Invoke rather than as a result.
            Dim results() As Object = Me.Invoke("REG_PERSONA_VKL", New Object(-1) {})
            Return CType(results(0),REG_PERSONA_VKL1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REG_PERSONA_VKLAsync()
            ' Passes Nothing as the user state, so handlers cannot tell overlapping calls of this
            ' operation apart.
            Me.REG_PERSONA_VKLAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REG_PERSONA_VKLAsync(ByVal userState As Object)
            ' The delegate is created once, so every call of this operation shares one completion
            ' callback.
            If (Me.REG_PERSONA_VKLOperationCompleted Is Nothing) Then
                Me.REG_PERSONA_VKLOperationCompleted = AddressOf Me.OnREG_PERSONA_VKLOperationCompleted
            End If
            ' Returns at once; the outcome arrives later through
            ' OnREG_PERSONA_VKLOperationCompleted, with userState carried through unchanged.
            Me.InvokeAsync("REG_PERSONA_VKL", New Object(-1) {}, Me.REG_PERSONA_VKLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class passes its completion data as Object, and this callback casts it back
        ''' before raising the typed event.
        ''' </summary>
        Private Sub OnREG_PERSONA_VKLOperationCompleted(ByVal arg As Object)
            ' With no subscriber the outcome is dropped, including any error, so callers of the
            ' async form must subscribe before calling.
            If (Not (Me.REG_PERSONA_VKLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments.
                ' When Error is set, reading the result from those arguments is not meaningful.
                RaiseEvent REG_PERSONA_VKLCompleted(Me, New REG_PERSONA_VKLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REG_PERSONA_VKL_MO", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REG_PERSONA_VKL_MO(ByVal param1 As String) As <System.Xml.Serialization.XmlElementAttribute("REG_PERSONA_VKL_MOResult")> REG_PERSONA_VKL_MO1
            ' param1 is sent as the only element of the wrapped request.
            Dim results() As Object = Me.Invoke("REG_PERSONA_VKL_MO", New Object() {param1})
            Return CType(results(0),REG_PERSONA_VKL_MO1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REG_PERSONA_VKL_MOAsync(ByVal param1 As String)
            ' Delegates with a Nothing user state, as the parameterless overloads do.
            Me.REG_PERSONA_VKL_MOAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REG_PERSONA_VKL_MOAsync(ByVal param1 As String, ByVal userState As Object)
            ' Same lazy, one-time delegate creation as the other operations, kept in this
            ' operation's own field.
            If (Me.REG_PERSONA_VKL_MOOperationCompleted Is Nothing) Then
                Me.REG_PERSONA_VKL_MOOperationCompleted = AddressOf Me.OnREG_PERSONA_VKL_MOOperationCompleted
            End If
            Me.InvokeAsync("REG_PERSONA_VKL_MO", New Object() {param1}, Me.REG_PERSONA_VKL_MOOperationCompleted, userState)
        End Sub
        
        Private Sub OnREG_PERSONA_VKL_MOOperationCompleted(ByVal arg As Object)
            ' Without a handler attached, the completed call's result and error are ignored.
            If (Not (Me.REG_PERSONA_VKL_MOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent REG_PERSONA_VKL_MOCompleted(Me, New REG_PERSONA_VKL_MOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REG_PERSONA_VKL_MCOD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REG_PERSONA_VKL_MCOD(ByVal param1 As String) As <System.Xml.Serialization.XmlElementAttribute("REG_PERSONA_VKL_MCODResult")> REG_PERSONA1
            ' Unlike the REG_PERSONA_VKL_MO call, this one returns REG_PERSONA1, so the cast here
            ' must match that type.
            Dim results() As Object = Me.Invoke("REG_PERSONA_VKL_MCOD", New Object() {param1})
            Return CType(results(0),REG_PERSONA1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REG_PERSONA_VKL_MCODAsync(ByVal param1 As String)
            Me.REG_PERSONA_VKL_MCODAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REG_PERSONA_VKL_MCODAsync(ByVal param1 As String, ByVal userState As Object)
            ' The callback field is shared by all calls of this operation, whatever userState they
            ' carry.
            If (Me.REG_PERSONA_VKL_MCODOperationCompleted Is Nothing) Then
                Me.REG_PERSONA_VKL_MCODOperationCompleted = AddressOf Me.OnREG_PERSONA_VKL_MCODOperationCompleted
            End If
            Me.InvokeAsync("REG_PERSONA_VKL_MCOD", New Object() {param1}, Me.REG_PERSONA_VKL_MCODOperationCompleted, userState)
        End Sub
        
        Private Sub OnREG_PERSONA_VKL_MCODOperationCompleted(ByVal arg As Object)
            ' Checks the compiler-provided backing delegate of the event, so no argument object is
            ' built when nobody listens.
            If (Not (Me.REG_PERSONA_VKL_MCODCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent REG_PERSONA_VKL_MCODCompleted(Me, New REG_PERSONA_VKL_MCODCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REG_PERSONA_OTKREPL_GET", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REG_PERSONA_OTKREPL_GET() As <System.Xml.Serialization.XmlElementAttribute("REG_PERSONA_OTKREPL_GETResult")> REG_PERSONA_OTKREPL1
            ' No parameters are sent, and the single result is cast to REG_PERSONA_OTKREPL1, the
            ' same type that REG_PERSONA_OTKREPL_PUT accepts.
            Dim results() As Object = Me.Invoke("REG_PERSONA_OTKREPL_GET", New Object(-1) {})
            Return CType(results(0),REG_PERSONA_OTKREPL1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REG_PERSONA_OTKREPL_GETAsync()
            Me.REG_PERSONA_OTKREPL_GETAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REG_PERSONA_OTKREPL_GETAsync(ByVal userState As Object)
            ' Created on first use and kept for every later async call of this operation.
            If (Me.REG_PERSONA_OTKREPL_GETOperationCompleted Is Nothing) Then
                Me.REG_PERSONA_OTKREPL_GETOperationCompleted = AddressOf Me.OnREG_PERSONA_OTKREPL_GETOperationCompleted
            End If
            Me.InvokeAsync("REG_PERSONA_OTKREPL_GET", New Object(-1) {}, Me.REG_PERSONA_OTKREPL_GETOperationCompleted, userState)
        End Sub
        
        Private Sub OnREG_PERSONA_OTKREPL_GETOperationCompleted(ByVal arg As Object)
            If (Not (Me.REG_PERSONA_OTKREPL_GETCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent REG_PERSONA_OTKREPL_GETCompleted(Me, New REG_PERSONA_OTKREPL_GETCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REG_PERSONA_OTKREPL_PUT", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REG_PERSONA_OTKREPL_PUT(ByVal param1 As REG_PERSONA_OTKREPL1) As <System.Xml.Serialization.XmlElementAttribute("REG_PERSONA_OTKREPL_PUTResult")> REG_PERSONA_OTKREPL1
            ' Sends a REG_PERSONA_OTKREPL1 and returns one of the same type, so a value read with
            ' REG_PERSONA_OTKREPL_GET can be passed straight in.
            Dim results() As Object = Me.Invoke("REG_PERSONA_OTKREPL_PUT", New Object() {param1})
            Return CType(results(0),REG_PERSONA_OTKREPL1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REG_PERSONA_OTKREPL_PUTAsync(ByVal param1 As REG_PERSONA_OTKREPL1)
            Me.REG_PERSONA_OTKREPL_PUTAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REG_PERSONA_OTKREPL_PUTAsync(ByVal param1 As REG_PERSONA_OTKREPL1, ByVal userState As Object)
            ' Lazily creates the one delegate that routes completions to
            ' OnREG_PERSONA_OTKREPL_PUTOperationCompleted.
            If (Me.REG_PERSONA_OTKREPL_PUTOperationCompleted Is Nothing) Then
                Me.REG_PERSONA_OTKREPL_PUTOperationCompleted = AddressOf Me.OnREG_PERSONA_OTKREPL_PUTOperationCompleted
            End If
            Me.InvokeAsync("REG_PERSONA_OTKREPL_PUT", New Object() {param1}, Me.REG_PERSONA_OTKREPL_PUTOperationCompleted, userState)
        End Sub
        
        Private Sub OnREG_PERSONA_OTKREPL_PUTOperationCompleted(ByVal arg As Object)
            ' The raise is skipped when no handler is attached, so errors from the call go
            ' unreported.
            If (Not (Me.REG_PERSONA_OTKREPL_PUTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent REG_PERSONA_OTKREPL_PUTCompleted(Me, New REG_PERSONA_OTKREPL_PUTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' To cancel a pending call, pass the same userState object that was given to the Async
            ' method that started it.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at localhost on a non-privileged port. The constructor and
        ''' the Url setter use it to decide when credentials are switched automatically.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or empty counts as not local, so a URL that has not been set never triggers
            ' the credential switch.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Parsing is strict, so a relative or malformed URL throws here instead of returning
            ' false.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
