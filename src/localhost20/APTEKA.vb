' A SOAP client proxy for a service operation that takes no arguments and returns an APTEKA1
' object, callable synchronously or asynchronously. The constructor reads the endpoint from
' application settings. Url and UseDefaultCredentials shadow the base properties so the proxy can
' track whether credentials were chosen by the caller. Default credentials are switched on
' automatically for a localhost endpoint on port 1024 or above, and off again if Url later moves
' to a non-local address, unless the caller set them. Async calls go through InvokeAsync and come
' back through OnCallAPTEKAOperationCompleted, which raises CallAPTEKACompleted.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost20
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="APTEKASoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class APTEKA
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private CallAPTEKAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were turned on automatically by the constructor;
        ''' true once the caller assigned UseDefaultCredentials or the starting URL was not local.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.REGISTR_localhost20_APTEKA
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed setter, which sets the flag to true,
                ' so the next line must reset it to false.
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
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays false.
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
                ' Records the caller's choice so later Url changes no longer alter it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '<remarks/>
        Public Event CallAPTEKACompleted As CallAPTEKACompletedEventHandler
        
        '<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/APTEKA", RequestElementName:="APTEKA", RequestNamespace:="http://tempuri.org/", ResponseElementName:="APTEKAResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallAPTEKA() As <System.Xml.Serialization.XmlElementAttribute("APTEKAResult")> APTEKA1
            ' The method name selects the SOAP mapping above, and the empty array matches an
            ' operation with no parameters; element 0 holds the deserialized APTEKAResult.
            Dim results() As Object = Me.Invoke("CallAPTEKA", New Object(-1) {})
            Return CType(results(0),APTEKA1)
        End Function
        
        '<remarks/>
        Public Overloads Sub CallAPTEKAAsync()
            Me.CallAPTEKAAsync(Nothing)
        End Sub
        
        '<remarks/>
        Public Overloads Sub CallAPTEKAAsync(ByVal userState As Object)
            ' The callback delegate is created on first use and reused for every later call.
            If (Me.CallAPTEKAOperationCompleted Is Nothing) Then
                Me.CallAPTEKAOperationCompleted = AddressOf Me.OnCallAPTEKAOperationCompleted
            End If
            Me.InvokeAsync("CallAPTEKA", New Object(-1) {}, Me.CallAPTEKAOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallAPTEKAOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached; otherwise the completion result
            ' is dropped.
            If (Not (Me.CallAPTEKACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallAPTEKACompleted(Me, New CallAPTEKACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw rather than return false.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
