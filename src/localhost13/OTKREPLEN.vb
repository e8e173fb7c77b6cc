' Client proxy for a SOAP service whose address comes from application settings, with two
' operations. Each operation can be called synchronously through Invoke or asynchronously through
' InvokeAsync. On the asynchronous path, the XxxAsync method lazily creates a SendOrPostCallback.
' InvokeAsync calls that callback when the call finishes, and the callback wraps the
' InvokeCompletedEventArgs into a typed args object and raises the matching Completed event. The
' useDefaultCredentialsSetExplicitly flag records whether default credentials were switched on
' automatically for a local address, so that pointing Url elsewhere later can switch them off
' again.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost13
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="OTKREPLENSoap", [Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OTKREPLEN
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private OTKREPLEN_GETOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OTKREPLEN_UPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.REGISTR_localhost13_OTKREPLEN
            ' Default credentials are turned on automatically only for a localhost address on port
            ' 1024 or above. The flag is left false to mark the setting as automatic rather than
            ' chosen by the caller.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Marking the setting as explicit for any non-local URL means the Url setter will
                ' never change the credentials afterwards.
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
                    ' Writes through MyBase so the explicit flag stays false and the change still
                    ' counts as automatic.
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
                ' Any assignment by the caller pins the setting, so later Url changes leave it
                ' alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event OTKREPLEN_GETCompleted As OTKREPLEN_GETCompletedEventHandler
        
        Public Event OTKREPLEN_UPCompleted As OTKREPLEN_UPCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OTKREPLEN_GET", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OTKREPLEN_GET() As OTKREPLEN1
            ' An empty argument array is passed because the operation takes no parameters. Element
            ' 0 of the results holds the return value.
            Dim results() As Object = Me.Invoke("OTKREPLEN_GET", New Object(-1) {})
            Return CType(results(0),OTKREPLEN1)
        End Function
        
        Public Overloads Sub OTKREPLEN_GETAsync()
            Me.OTKREPLEN_GETAsync(Nothing)
        End Sub
        
        Public Overloads Sub OTKREPLEN_GETAsync(ByVal userState As Object)
            ' The callback delegate is created once and then reused by every later asynchronous
            ' call.
            If (Me.OTKREPLEN_GETOperationCompleted Is Nothing) Then
                Me.OTKREPLEN_GETOperationCompleted = AddressOf Me.OnOTKREPLEN_GETOperationCompleted
            End If
            Me.InvokeAsync("OTKREPLEN_GET", New Object(-1) {}, Me.OTKREPLEN_GETOperationCompleted, userState)
        End Sub
        
        Private Sub OnOTKREPLEN_GETOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed to the event, the completed result, including any error,
            ' is dropped without notice.
            If (Not (Me.OTKREPLEN_GETCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OTKREPLEN_GETCompleted(Me, New OTKREPLEN_GETCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OTKREPLEN_UP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OTKREPLEN_UP(ByVal param1 As OTKREPLEN1) As OTKREPLEN1
            ' param1 is the only argument and is serialized into the request body.
            Dim results() As Object = Me.Invoke("OTKREPLEN_UP", New Object() {param1})
            Return CType(results(0),OTKREPLEN1)
        End Function
        
        Public Overloads Sub OTKREPLEN_UPAsync(ByVal param1 As OTKREPLEN1)
            Me.OTKREPLEN_UPAsync(param1, Nothing)
        End Sub
        
        Public Overloads Sub OTKREPLEN_UPAsync(ByVal param1 As OTKREPLEN1, ByVal userState As Object)
            If (Me.OTKREPLEN_UPOperationCompleted Is Nothing) Then
                Me.OTKREPLEN_UPOperationCompleted = AddressOf Me.OnOTKREPLEN_UPOperationCompleted
            End If
            Me.InvokeAsync("OTKREPLEN_UP", New Object() {param1}, Me.OTKREPLEN_UPOperationCompleted, userState)
        End Sub
        
        Private Sub OnOTKREPLEN_UPOperationCompleted(ByVal arg As Object)
            If (Not (Me.OTKREPLEN_UPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OTKREPLEN_UPCompleted(Me, New OTKREPLEN_UPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call that was started with the same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A malformed or relative URL string makes the Uri constructor throw instead of
            ' returning false.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
