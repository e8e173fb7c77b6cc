' Calls a SOAP web service that offers two operations, each taking one string and returning a
' typed object. Each operation has a blocking form built on Invoke and an asynchronous form built
' on InvokeAsync, which later raises a matching Completed event. The constructor reads the
' endpoint from application settings. The constructor and the shadowed Url and
' UseDefaultCredentials properties share the useDefaultCredentialsSetExplicitly flag. Through it,
' default credentials that were switched on only because the endpoint is localhost get switched
' off again when the URL moves elsewhere, unless a caller chose them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost4
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MKBSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class MKB
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The callback is created on the first async call and reused for every later one.
        ''' </summary>
        Private MKB_VIANOZOLOGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MKB_VIAKODMRDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically for a local
        ''' endpoint. While it is false, the Url setter may clear those credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.REGISTR_localhost4_MKB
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
                ' Credentials are cleared only when all three hold. The old URL was local, nobody
                ' set credentials explicitly, and the new URL is not local. Moving from
                ' localhost:8080 to another host clears them, but moving from localhost:8080 to
                ' localhost:9090 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This goes through MyBase so the flag is not marked explicit.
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
                ' Any assignment counts as explicit, even one that repeats the current value.
                ' After it, the Url setter no longer changes credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event MKB_VIANOZOLOGCompleted As MKB_VIANOZOLOGCompletedEventHandler
        
        '''<remarks/>
        Public Event MKB_VIAKODMRDCompleted As MKB_VIAKODMRDCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MKB_VIANOZOLOG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MKB_VIANOZOLOG(ByVal param1 As String) As <System.Xml.Serialization.XmlElementAttribute("MKB_VIANOZOLOG")> MKB_VIANOZOLOG1
            ' The call blocks until the response arrives, and param1 is sent as the single wrapped
            ' request element.
            Dim results() As Object = Me.Invoke("MKB_VIANOZOLOG", New Object() {param1})
            Return CType(results(0),MKB_VIANOZOLOG1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MKB_VIANOZOLOGAsync(ByVal param1 As String)
            Me.MKB_VIANOZOLOGAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MKB_VIANOZOLOGAsync(ByVal param1 As String, ByVal userState As Object)
            If (Me.MKB_VIANOZOLOGOperationCompleted Is Nothing) Then
                Me.MKB_VIANOZOLOGOperationCompleted = AddressOf Me.OnMKB_VIANOZOLOGOperationCompleted
            End If
            ' userState travels with the call to the Completed event and is the key that
            ' CancelAsync uses.
            Me.InvokeAsync("MKB_VIANOZOLOG", New Object() {param1}, Me.MKB_VIANOZOLOGOperationCompleted, userState)
        End Sub
        
        Private Sub OnMKB_VIANOZOLOGOperationCompleted(ByVal arg As Object)
            ' MKB_VIANOZOLOGCompletedEvent is the backing field of the event. With no subscriber,
            ' the result is dropped.
            If (Not (Me.MKB_VIANOZOLOGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MKB_VIANOZOLOGCompleted(Me, New MKB_VIANOZOLOGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MKB_VIAKODMRD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MKB_VIAKODMRD(ByVal param1 As String) As <System.Xml.Serialization.XmlElementAttribute("MKB_VIAKODMRD")> MKB_VIAKODMKB1
            ' This works like MKB_VIANOZOLOG, but for the MKB_VIAKODMRD operation, and it casts
            ' the first result to MKB_VIAKODMKB1.
            Dim results() As Object = Me.Invoke("MKB_VIAKODMRD", New Object() {param1})
            Return CType(results(0),MKB_VIAKODMKB1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MKB_VIAKODMRDAsync(ByVal param1 As String)
            Me.MKB_VIAKODMRDAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MKB_VIAKODMRDAsync(ByVal param1 As String, ByVal userState As Object)
            If (Me.MKB_VIAKODMRDOperationCompleted Is Nothing) Then
                Me.MKB_VIAKODMRDOperationCompleted = AddressOf Me.OnMKB_VIAKODMRDOperationCompleted
            End If
            Me.InvokeAsync("MKB_VIAKODMRD", New Object() {param1}, Me.MKB_VIAKODMRDOperationCompleted, userState)
        End Sub
        
        Private Sub OnMKB_VIAKODMRDOperationCompleted(ByVal arg As Object)
            ' Without handlers, the completion is ignored.
            If (Not (Me.MKB_VIAKODMRDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MKB_VIAKODMRDCompleted(Me, New MKB_VIAKODMRDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' This cancels the pending call that was started with the same userState object.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or String.Empty counts as not local, so no Uri is built.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes the Uri constructor throw.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
