Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost6
    
    ''' <summary>
    ''' SOAP client proxy for the NOZOLOG web service, with one operation that can be called
    ''' synchronously or asynchronously. Its address comes from the application settings. A
    ''' development server on localhost gets Windows default credentials unless the caller chooses
    ''' credentials.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="NOZOLOGSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class NOZOLOG
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private CallNOZOLOGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Becomes True once credentials count as chosen, either by the caller or by the
        ''' constructor for a non-local address. After that, a later Url change leaves
        ''' UseDefaultCredentials alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowing Url setter. The base Url is still unset
            ' at this point, so that setter changes no credentials.
            Me.Url = My.MySettings.Default.REGISTR_localhost6_NOZOLOG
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
                ' Default credentials are dropped only when moving from a local address to a
                ' non-local one and nobody set them explicitly. For example, switching from
                ' localhost on port 8080 to a remote host turns them off, while an earlier
                ' explicit UseDefaultCredentials = True keeps them.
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
        
        Public Event CallNOZOLOGCompleted As CallNOZOLOGCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NOZOLOG", RequestElementName:="NOZOLOG", RequestNamespace:="http://tempuri.org/", ResponseElementName:="NOZOLOGResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallNOZOLOG() As <System.Xml.Serialization.XmlElementAttribute("NOZOLOGResult")> NOZOLOG1
            ' Sends the request with no arguments. Index 0 of the results is the deserialized
            ' reply.
            Dim results() As Object = Me.Invoke("CallNOZOLOG", New Object(-1) {})
            Return CType(results(0),NOZOLOG1)
        End Function
        
        Public Overloads Sub CallNOZOLOGAsync()
            Me.CallNOZOLOGAsync(Nothing)
        End Sub
        
        Public Overloads Sub CallNOZOLOGAsync(ByVal userState As Object)
            ' The completion callback delegate is created once and reused for later calls.
            If (Me.CallNOZOLOGOperationCompleted Is Nothing) Then
                Me.CallNOZOLOGOperationCompleted = AddressOf Me.OnCallNOZOLOGOperationCompleted
            End If
            Me.InvokeAsync("CallNOZOLOG", New Object(-1) {}, Me.CallNOZOLOGOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallNOZOLOGOperationCompleted(ByVal arg As Object)
            ' CallNOZOLOGCompletedEvent is the event's hidden backing field, so the result is only
            ' wrapped when a handler is attached. InvokeAsync runs this callback through the
            ' synchronization context captured at the call, such as a form's UI thread.
            If (Not (Me.CallNOZOLOGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallNOZOLOGCompleted(Me, New CallNOZOLOGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Makes the base CancelAsync public. Pass the same userState that was given to
        ''' CallNOZOLOGAsync.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Local means host localhost at port 1024 or above: localhost on port 8080 gives True,
            ' on port 80 gives False. A string that is not an absolute URI makes New Uri throw
            ' before this check.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
