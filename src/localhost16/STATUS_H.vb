' A SOAP client for a service with two operations: STATUS_HISTORY_GET takes a string, and
' STATUS_HISTORY_UP sends a STATUS_HISTORY1; both return a STATUS_HISTORY1. Each operation has a
' blocking method that calls Invoke and casts the first result. It also has an Async pair that
' calls InvokeAsync with a callback created on first use. That callback wraps the
' InvokeCompletedEventArgs in the matching completion-args class and raises the Completed event.
' The constructor takes the endpoint from the application settings. A private flag records whether
' the caller chose UseDefaultCredentials, so that a Url change drops default credentials only when
' they were switched on automatically for a localhost endpoint.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost16
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="STATUS_HSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class STATUS_H
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Delegate to OnSTATUS_HISTORY_GETOperationCompleted, created by the first async call and
        ''' reused for later ones.
        ''' </summary>
        Private STATUS_HISTORY_GETOperationCompleted As System.Threading.SendOrPostCallback
        
        Private STATUS_HISTORY_UPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials are still the value the constructor set for a local
        ''' endpoint. The Url setter relies on this to tell automatic credentials from ones the
        ''' caller chose.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The settings value is checked by IsLocalFileSystemWebService, which builds a Uri
            ' from it, so a non-empty malformed setting throws here.
            Me.Url = My.MySettings.Default.REGISTR_localhost16_STATUS_H
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting URL counts as explicit, so later Url changes never touch
                ' the credential setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than Overrides, so code holding a base-typed reference sets the base Url
        ''' and skips this credential logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' For example, a client built on localhost port 8080 has credentials on and the
                ' flag false. Setting Url to a remote host turns credentials off. If the caller
                ' had set UseDefaultCredentials, the flag is true and the setting stays.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly so the change is not recorded as an explicit choice.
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
                ' After any explicit assignment, later Url changes leave the credential setting as
                ' the caller left it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event STATUS_HISTORY_GETCompleted As STATUS_HISTORY_GETCompletedEventHandler
        
        '''<remarks/>
        Public Event STATUS_HISTORY_UPCompleted As STATUS_HISTORY_UPCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/STATUS_HISTORY_GET", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function STATUS_HISTORY_GET(ByVal param1 As String) As STATUS_HISTORY1
            ' Invoke blocks until the response arrives. A SOAP fault surfaces as a SoapException,
            ' and results(0) holds the return value.
            Dim results() As Object = Me.Invoke("STATUS_HISTORY_GET", New Object() {param1})
            Return CType(results(0),STATUS_HISTORY1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STATUS_HISTORY_GETAsync(ByVal param1 As String)
            Me.STATUS_HISTORY_GETAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STATUS_HISTORY_GETAsync(ByVal param1 As String, ByVal userState As Object)
            ' Created lazily, so every call shares one callback delegate.
            If (Me.STATUS_HISTORY_GETOperationCompleted Is Nothing) Then
                Me.STATUS_HISTORY_GETOperationCompleted = AddressOf Me.OnSTATUS_HISTORY_GETOperationCompleted
            End If
            ' userState travels with the call and comes back in the completion args; the same
            ' value is what CancelAsync uses to find this call.
            Me.InvokeAsync("STATUS_HISTORY_GET", New Object() {param1}, Me.STATUS_HISTORY_GETOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTATUS_HISTORY_GETOperationCompleted(ByVal arg As Object)
            ' STATUS_HISTORY_GETCompletedEvent is the backing field Visual Basic creates for the
            ' event. When no handler is attached, the results are dropped without building args.
            If (Not (Me.STATUS_HISTORY_GETCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, error, cancellation and user state are handed over as they
                ' are; the args' Result property throws if the call failed.
                RaiseEvent STATUS_HISTORY_GETCompleted(Me, New STATUS_HISTORY_GETCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/STATUS_HISTORY_UP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function STATUS_HISTORY_UP(ByVal param1 As STATUS_HISTORY1) As STATUS_HISTORY1
            ' Sends the object and returns the STATUS_HISTORY1 the service replies with, cast from
            ' results(0).
            Dim results() As Object = Me.Invoke("STATUS_HISTORY_UP", New Object() {param1})
            Return CType(results(0),STATUS_HISTORY1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STATUS_HISTORY_UPAsync(ByVal param1 As STATUS_HISTORY1)
            Me.STATUS_HISTORY_UPAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STATUS_HISTORY_UPAsync(ByVal param1 As STATUS_HISTORY1, ByVal userState As Object)
            ' Uses a callback field separate from the GET one, so each operation raises only its
            ' own Completed event.
            If (Me.STATUS_HISTORY_UPOperationCompleted Is Nothing) Then
                Me.STATUS_HISTORY_UPOperationCompleted = AddressOf Me.OnSTATUS_HISTORY_UPOperationCompleted
            End If
            Me.InvokeAsync("STATUS_HISTORY_UP", New Object() {param1}, Me.STATUS_HISTORY_UPOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTATUS_HISTORY_UPOperationCompleted(ByVal arg As Object)
            ' The same no-handler check as for STATUS_HISTORY_GET.
            If (Not (Me.STATUS_HISTORY_UPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STATUS_HISTORY_UPCompleted(Me, New STATUS_HISTORY_UPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call that was started with this same userState object.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns true only for a URL whose host is localhost, compared without regard to case, on
        ''' port 1024 or higher. For example, port 8080 gives true, while port 80 or a plain http
        ''' URL with no port (which reports 80) gives false.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes the Uri constructor throw UriFormatException
            ' instead of returning false.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
