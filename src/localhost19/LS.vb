' Client proxy for one SOAP operation, SP_TOV, offering a blocking call and an event-based
' asynchronous call. The endpoint comes from application settings. Two property overrides keep
' UseDefaultCredentials in step with whether the URL points at a localhost port of 1024 or higher.
' The async path hands a cached callback to InvokeAsync, and that callback wraps the finished call
' in SP_TOVCompletedEventArgs and raises SP_TOVCompleted.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost19
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="LSSoap", [Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first async call and reused afterwards, so every SP_TOV request shares
        ''' one callback delegate.
        ''' </summary>
        Private SP_TOVOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically for a local URL.
        ''' Once any caller assigns UseDefaultCredentials it becomes true, and the Url setter stops
        ''' changing credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.REGISTR_localhost19_LS
            ' For example, a URL with host localhost and port 8080 turns on default credentials
            ' here. Port 80 or any other host leaves the base default in place.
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
                ' Credentials are turned off only when all three conditions hold: the old URL is
                ' local, the setting was automatic, and the new URL is not local. Assigning
                ' through MyBase keeps the flag false.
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
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event SP_TOVCompleted As SP_TOVCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SP_TOV", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SP_TOV(ByVal param1 As String) As SP_TOV1
            ' Invoke serializes param1, blocks until the reply arrives and throws on a SOAP fault.
            ' Slot zero of the returned array is the reply value.
            Dim results() As Object = Me.Invoke("SP_TOV", New Object() {param1})
            Return CType(results(0),SP_TOV1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SP_TOVAsync(ByVal param1 As String)
            Me.SP_TOVAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SP_TOVAsync(ByVal param1 As String, ByVal userState As Object)
            If (Me.SP_TOVOperationCompleted Is Nothing) Then
                Me.SP_TOVOperationCompleted = AddressOf Me.OnSP_TOVOperationCompleted
            End If
            Me.InvokeAsync("SP_TOV", New Object() {param1}, Me.SP_TOVOperationCompleted, userState)
        End Sub
        
        Private Sub OnSP_TOVOperationCompleted(ByVal arg As Object)
            ' SP_TOVCompletedEvent is the event's backing delegate. With no subscribers the
            ' completion is dropped and the result is never read.
            If (Not (Me.SP_TOVCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SP_TOVCompleted(Me, New SP_TOVCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw, and the error surfaces
            ' from the proxy constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
