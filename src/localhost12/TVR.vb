' Client proxy for one SOAP operation, CallTVR, which sends a single string and returns a
' TVR_VIAMCOD1 read from the TVRResult element. The constructor takes the endpoint URL from
' application settings. The Url and UseDefaultCredentials properties share a flag, so default
' credentials are switched on automatically only for a localhost endpoint on port 1024 or above.
' That automatic setting is dropped again when the URL moves elsewhere, unless the caller set
' credentials explicitly. Synchronous calls go through Invoke, while the async overloads go
' through InvokeAsync and end by raising CallTVRCompleted.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost12
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="TVRSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class TVR
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first async call and reused for later ones.
        ''' </summary>
        Private CallTVROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has set credentials, or when the starting URL was not local; while
        ''' it stays false, the Url setter may undo the automatic credential choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = Global.REGISTR.My.MySettings.Default.REGISTR_localhost12_TVR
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
                ' This reads MyBase.Url before the assignment below, so it compares the old URL
                ' with the new one; for example, moving from localhost port 8080 to another host
                ' clears credentials only if they were never set explicitly.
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
        
        Public Event CallTVRCompleted As CallTVRCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TVR", RequestElementName:="TVR", RequestNamespace:="http://tempuri.org/", ResponseElementName:="TVRResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallTVR(ByVal param1 As String) As <System.Xml.Serialization.XmlElementAttribute("TVRResult")> TVR_VIAMCOD1
            ' The first array element holds the deserialized response; the name passed to Invoke
            ' must match this method so its SOAP attribute is found.
            Dim results() As Object = Me.Invoke("CallTVR", New Object() {param1})
            Return CType(results(0),TVR_VIAMCOD1)
        End Function
        
        Public Overloads Sub CallTVRAsync(ByVal param1 As String)
            Me.CallTVRAsync(param1, Nothing)
        End Sub
        
        Public Overloads Sub CallTVRAsync(ByVal param1 As String, ByVal userState As Object)
            If (Me.CallTVROperationCompleted Is Nothing) Then
                Me.CallTVROperationCompleted = AddressOf Me.OnCallTVROperationCompleted
            End If
            Me.InvokeAsync("CallTVR", New Object() {param1}, Me.CallTVROperationCompleted, userState)
        End Sub
        
        Private Sub OnCallTVROperationCompleted(ByVal arg As Object)
            ' With no subscriber the result is discarded; the cast relies on InvokeAsync passing
            ' InvokeCompletedEventArgs to this callback.
            If (Not (Me.CallTVRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallTVRCompleted(Me, New CallTVRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A non-empty string that is not an absolute URI makes the Uri constructor throw here,
            ' so such a URL fails in the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The host comparison ignores case, so "LOCALHOST" matches; a URL with no explicit
            ' port uses the scheme default (80 for http), which is below 1024 and returns false.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
