' Wraps three SOAP operations of one web service as blocking calls and as event-based asynchronous
' calls; each operation takes a date range, and two of them also take a string. Each synchronous
' method hands its arguments to the base class Invoke and casts the first element of the returned
' array. Each asynchronous pair creates one callback on first use and reuses it, starts
' InvokeAsync, and on completion raises a typed event. The endpoint is read from application
' settings in the constructor. The Url and UseDefaultCredentials overrides share a flag, so
' default credentials enabled for a local development server are dropped when the client is
' pointed elsewhere.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost21
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RECEPTSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class RECEPT
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One completion callback per operation, created on the first asynchronous call and reused
        ''' for later ones; it stays Nothing until then.
        ''' </summary>
        Private CallRECEPTOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RECEPT_OGRNLPUOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RECEPT_MOOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has set credentials or the constructor found a non-local endpoint;
        ''' while it is False, the Url setter may turn default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigns through the shadowing Url setter before the credential flag below has been
            ' decided.
            Me.Url = Global.REGISTR.My.MySettings.Default.REGISTR_localhost21_RECEPT
            ' A localhost endpoint on port 1024 or above gets the current user's default
            ' credentials, left marked as not explicit so a later Url change can undo it; any
            ' other endpoint marks credentials as settled, and the Url setter then leaves them
            ' alone.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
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
                ' For example, if the constructor enabled default credentials for localhost on
                ' port 8080 and nobody has set them since, assigning a URL with another host turns
                ' them off, while assigning another localhost URL on port 1024 or higher keeps
                ' them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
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
                ' Any explicit assignment, even of the current value, stops the Url setter from
                ' changing credentials afterwards.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event CallRECEPTCompleted As CallRECEPTCompletedEventHandler
        
        '''<remarks/>
        Public Event RECEPT_OGRNLPUCompleted As RECEPT_OGRNLPUCompletedEventHandler
        
        '''<remarks/>
        Public Event RECEPT_MOCompleted As RECEPT_MOCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RECEPT", RequestElementName:="RECEPT", RequestNamespace:="http://tempuri.org/", ResponseElementName:="RECEPTResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallRECEPT(ByVal param1 As Date, ByVal param2 As Date) As <System.Xml.Serialization.XmlElementAttribute("RECEPTResult")> RECEPT1
            ' Invoke finds the SOAP mapping by this method's name, so the string must match the
            ' method name, while on the wire the action and request element are named RECEPT as
            ' the attribute gives; SOAP faults and transport errors come back as exceptions from
            ' this call.
            Dim results() As Object = Me.Invoke("CallRECEPT", New Object() {param1, param2})
            ' Element 0 holds the operation's return value.
            Return CType(results(0),RECEPT1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CallRECEPTAsync(ByVal param1 As Date, ByVal param2 As Date)
            Me.CallRECEPTAsync(param1, param2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CallRECEPTAsync(ByVal param1 As Date, ByVal param2 As Date, ByVal userState As Object)
            If (Me.CallRECEPTOperationCompleted Is Nothing) Then
                Me.CallRECEPTOperationCompleted = AddressOf Me.OnCallRECEPTOperationCompleted
            End If
            ' Returns at once; the callback later runs through the base class's asynchronous
            ' machinery and carries the same userState, which also identifies this call to
            ' CancelAsync.
            Me.InvokeAsync("CallRECEPT", New Object() {param1, param2}, Me.CallRECEPTOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallRECEPTOperationCompleted(ByVal arg As Object)
            ' CallRECEPTCompletedEvent is the hidden field behind the event; checking it skips
            ' building event args when no handler is attached.
            If (Not (Me.CallRECEPTCompletedEvent) Is Nothing) Then
                ' InvokeAsync delivers InvokeCompletedEventArgs here, and its Results, Error,
                ' Cancelled and UserState are copied into the typed args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallRECEPTCompleted(Me, New CallRECEPTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RECEPT_OGRNLPU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RECEPT_OGRNLPU(ByVal param1 As Date, ByVal param2 As Date, ByVal param3 As String) As recept_ogrn_lpu1
            ' Same pattern as CallRECEPT with a third string argument; here the request element
            ' name defaults to the method name RECEPT_OGRNLPU.
            Dim results() As Object = Me.Invoke("RECEPT_OGRNLPU", New Object() {param1, param2, param3})
            Return CType(results(0),recept_ogrn_lpu1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RECEPT_OGRNLPUAsync(ByVal param1 As Date, ByVal param2 As Date, ByVal param3 As String)
            Me.RECEPT_OGRNLPUAsync(param1, param2, param3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RECEPT_OGRNLPUAsync(ByVal param1 As Date, ByVal param2 As Date, ByVal param3 As String, ByVal userState As Object)
            If (Me.RECEPT_OGRNLPUOperationCompleted Is Nothing) Then
                Me.RECEPT_OGRNLPUOperationCompleted = AddressOf Me.OnRECEPT_OGRNLPUOperationCompleted
            End If
            Me.InvokeAsync("RECEPT_OGRNLPU", New Object() {param1, param2, param3}, Me.RECEPT_OGRNLPUOperationCompleted, userState)
        End Sub
        
        Private Sub OnRECEPT_OGRNLPUOperationCompleted(ByVal arg As Object)
            If (Not (Me.RECEPT_OGRNLPUCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RECEPT_OGRNLPUCompleted(Me, New RECEPT_OGRNLPUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RECEPT_MO", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RECEPT_MO(ByVal param1 As Date, ByVal param2 As Date, ByVal param3 As String) As recept_mo1
            ' Same request and response handling as RECEPT_OGRNLPU, applied to the RECEPT_MO
            ' operation.
            Dim results() As Object = Me.Invoke("RECEPT_MO", New Object() {param1, param2, param3})
            Return CType(results(0),recept_mo1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RECEPT_MOAsync(ByVal param1 As Date, ByVal param2 As Date, ByVal param3 As String)
            Me.RECEPT_MOAsync(param1, param2, param3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RECEPT_MOAsync(ByVal param1 As Date, ByVal param2 As Date, ByVal param3 As String, ByVal userState As Object)
            If (Me.RECEPT_MOOperationCompleted Is Nothing) Then
                Me.RECEPT_MOOperationCompleted = AddressOf Me.OnRECEPT_MOOperationCompleted
            End If
            Me.InvokeAsync("RECEPT_MO", New Object() {param1, param2, param3}, Me.RECEPT_MOOperationCompleted, userState)
        End Sub
        
        Private Sub OnRECEPT_MOOperationCompleted(ByVal arg As Object)
            If (Not (Me.RECEPT_MOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RECEPT_MOCompleted(Me, New RECEPT_MOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Exposes the base cancellation, which targets the pending call started with this same
            ' userState object.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats a URL as a local development server when its host is localhost in any letter case
        ''' and its port is at least 1024; localhost on port 8080 gives True, while localhost on the
        ''' default port 80 gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal serviceUrl As String) As Boolean
            If ((serviceUrl Is Nothing)  _
                        OrElse (serviceUrl Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw, so such a value raises
            ' an exception from the constructor or from the Url setter.
            Dim wsUri As System.Uri = New System.Uri(serviceUrl)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
