' Acts as a SOAP client for one remote operation, Dopusk, which is sent over HTTP either
' synchronously through Invoke or asynchronously through InvokeAsync, with the async result
' reported by the DopuskCompleted event. The constructor takes the endpoint from application
' settings and turns on default credentials when that endpoint is a localhost URL on port 1024 or
' higher. A private flag records whether credentials were chosen by the caller, so a later change
' of Url away from localhost can undo only the automatic choice.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost1
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DOPUSKSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class DOPUSK
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first async call and reused for every later one; it routes each
        ''' completion into OnDopuskOperationCompleted.
        ''' </summary>
        Private DopuskOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were enabled automatically for a local endpoint;
        ''' any explicit assignment, or a non-local starting Url, sets it true.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.REGISTR_localhost1_DOPUSK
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
                ' Clears credentials only when the old Url was local, the caller never set them,
                ' and the new Url is not local.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays false.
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
                ' Any assignment counts as explicit, even one repeating the current value, so the
                ' Url setter will no longer change it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event DopuskCompleted As DopuskCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Dopusk", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Dopusk(ByVal param1 As String, ByVal param2 As String, ByVal param3 As Date) As DOPUSK1
            ' The arguments are sent in the order shown, and the first results element holds the
            ' return value.
            Dim results() As Object = Me.Invoke("Dopusk", New Object() {param1, param2, param3})
            Return CType(results(0),DOPUSK1)
        End Function
        
        Public Overloads Sub DopuskAsync(ByVal param1 As String, ByVal param2 As String, ByVal param3 As Date)
            Me.DopuskAsync(param1, param2, param3, Nothing)
        End Sub
        
        Public Overloads Sub DopuskAsync(ByVal param1 As String, ByVal param2 As String, ByVal param3 As Date, ByVal userState As Object)
            If (Me.DopuskOperationCompleted Is Nothing) Then
                Me.DopuskOperationCompleted = AddressOf Me.OnDopuskOperationCompleted
            End If
            Me.InvokeAsync("Dopusk", New Object() {param1, param2, param3}, Me.DopuskOperationCompleted, userState)
        End Sub
        
        Private Sub OnDopuskOperationCompleted(ByVal arg As Object)
            ' With no handler attached the completion is dropped; otherwise arg is expected to be
            ' InvokeCompletedEventArgs from InvokeAsync.
            If (Not (Me.DopuskCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DopuskCompleted(Me, New DopuskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending call started with the same userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A null or empty URL counts as not local.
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
    
End Namespace
