' A SOAP client for one remote operation, TLPU, which takes no arguments and returns a TLPU1,
' called either blocking or asynchronously. The constructor reads the endpoint from settings. When
' that endpoint is localhost on a port of 1024 or higher, it turns on default credentials without
' marking them as set by the caller. Such credentials are turned off again if the Url later moves
' off such a host. Asynchronous results come back through a shared callback that raises
' TLPUCompleted.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost3
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="LPUSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class LPU
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private TLPUOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.REGISTR_localhost3_LPU
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Leaving the flag false lets the Url setter undo this automatic choice later.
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
                ' For example, going from localhost on port 8080 to a remote host turns
                ' credentials off, but only if no caller ever assigned UseDefaultCredentials.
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
                ' Any assignment by a caller, even false, marks the value explicit, so later Url
                ' changes leave it alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event TLPUCompleted As TLPUCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TLPU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TLPU() As TLPU1
            ' The operation has no parameters, so an empty array is sent, and the first result
            ' element is the response.
            Dim results() As Object = Me.Invoke("TLPU", New Object(-1) {})
            Return CType(results(0),TLPU1)
        End Function
        
        Public Overloads Sub TLPUAsync()
            Me.TLPUAsync(Nothing)
        End Sub
        
        Public Overloads Sub TLPUAsync(ByVal userState As Object)
            ' The callback delegate is made once and reused by every later asynchronous call.
            If (Me.TLPUOperationCompleted Is Nothing) Then
                Me.TLPUOperationCompleted = AddressOf Me.OnTLPUOperationCompleted
            End If
            Me.InvokeAsync("TLPU", New Object(-1) {}, Me.TLPUOperationCompleted, userState)
        End Sub
        
        Private Sub OnTLPUOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is silently dropped.
            If (Not (Me.TLPUCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TLPUCompleted(Me, New TLPUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' An empty or missing Url counts as not local. A malformed Url makes the Uri
            ' constructor throw.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Localhost on port 80 gives false. The host check ignores case, so LOCALHOST matches,
            ' but a numeric loopback address does not.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
End Namespace
