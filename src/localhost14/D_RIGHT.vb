' Calls the D_RIGHT operation of a SOAP web service, either synchronously or through event-based
' asynchronous calls. The endpoint address is read from application settings at construction. A
' flag records whether the caller chose the credential behavior, so default Windows credentials
' are switched on automatically only for a localhost endpoint on a high port, and switched off
' again when the address moves away from it. Asynchronous calls share one cached callback that
' turns the base class's completion data into a CallD_RIGHTCompleted event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost14

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="D_RIGHTSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class D_RIGHT
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Private CallD_RIGHTOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' False only while the credential setting was chosen automatically by the constructor; any
        ''' assignment through UseDefaultCredentials sets it to true.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.REGISTR_localhost14_D_RIGHT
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
                ' Default credentials are dropped only when the old address was local, the caller
                ' never set credentials, and the new address is not local; for example, moving
                ' from localhost:8080 to a remote host turns them off.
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

        Public Event CallD_RIGHTCompleted As CallD_RIGHTCompletedEventHandler

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/D_RIGHT", RequestElementName:="D_RIGHT", RequestNamespace:="http://tempuri.org/", ResponseElementName:="D_RIGHTResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallD_RIGHT(ByVal KAT As String, ByVal STATUS As String, ByVal d As String) As <System.Xml.Serialization.XmlElementAttribute("D_RIGHTResult")> D_RIGHT1
            ' The base class uses the method name to find the SOAP attribute metadata, so the
            ' arguments must stay in parameter order; element 0 of the reply is the D_RIGHTResult
            ' value.
            Dim results() As Object = Me.Invoke("CallD_RIGHT", New Object() {KAT, STATUS, d})
            Return CType(results(0),D_RIGHT1)
        End Function

        Public Overloads Sub CallD_RIGHTAsync(ByVal KAT As String, ByVal STATUS As String, ByVal d As String)
            Me.CallD_RIGHTAsync(KAT, STATUS, d, Nothing)
        End Sub

        Public Overloads Sub CallD_RIGHTAsync(ByVal KAT As String, ByVal STATUS As String, ByVal d As String, ByVal userState As Object)
            ' The callback delegate is created once and reused by every later asynchronous call.
            If (Me.CallD_RIGHTOperationCompleted Is Nothing) Then
                Me.CallD_RIGHTOperationCompleted = AddressOf Me.OnCallD_RIGHTOperationCompleted
            End If
            Me.InvokeAsync("CallD_RIGHT", New Object() {KAT, STATUS, d}, Me.CallD_RIGHTOperationCompleted, userState)
        End Sub

        Private Sub OnCallD_RIGHTOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is silently dropped.
            If (Not (Me.CallD_RIGHTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallD_RIGHTCompleted(Me, New CallD_RIGHTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Cancels the pending asynchronous call that was started with the same userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A string that is not an absolute URI makes this constructor throw, so a malformed
            ' address fails the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

End Namespace
