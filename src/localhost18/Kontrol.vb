' Acts as a SOAP client for a web service with eight operations. Each operation has a blocking
' method that calls Invoke and casts the first result. It also has two Async overloads that call
' InvokeAsync with a callback created on first use. On completion, that callback wraps the
' InvokeCompletedEventArgs in operation-specific arguments and raises the matching event. The
' constructor reads the endpoint from application settings and turns on default credentials for a
' local endpoint. Shadowed Url and UseDefaultCredentials properties track whether credentials were
' set explicitly, so that an automatic setting is undone when the URL moves away from the local
' host.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost18
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="KontrolSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Kontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One callback field per operation routes each completion to its own handler. Each is
        ''' created on the first async call and reused afterwards.
        ''' </summary>
        Private APT_RP_GETOperationCompleted As System.Threading.SendOrPostCallback
        
        Private APT_RP_PUTOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ERROR_RP_GETOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ERROR_RP_PUTOperationCompleted As System.Threading.SendOrPostCallback
        
        Private REESTRAPT_GETOperationCompleted As System.Threading.SendOrPostCallback
        
        Private REESTRAPT_PUTOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SROKOperationCompleted As System.Threading.SendOrPostCallback
        
        Private KONTROL_ORGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor switched default credentials on by itself. Any
        ''' assignment through the UseDefaultCredentials property sets it to True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter below, not straight to the base
            ' property.
            Me.Url = Global.REGISTR.My.MySettings.Default.REGISTR_localhost18_Kontrol
            ' For example, a URL with host localhost and port 8080 passes, because 8080 is at
            ' least 1024. The same host on port 80 does not pass.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Marks the credential choice as automatic, which lets the Url setter reverse it
                ' later.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any other endpoint counts as an explicit choice, so the Url setter never changes
                ' credentials for it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only if all three hold: the current URL is local, the
                ' credentials were set automatically, and the new URL is not local. Moving from
                ' localhost:8080 to another host clears them, while moving between two local URLs
                ' keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned after the check because the check must examine the old URL in
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Writes through to the base class, which the SOAP calls read.
                MyBase.UseDefaultCredentials = value
                ' Once set by a caller, a later change of Url no longer alters the credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event APT_RP_GETCompleted As APT_RP_GETCompletedEventHandler
        
        '''<remarks/>
        Public Event APT_RP_PUTCompleted As APT_RP_PUTCompletedEventHandler
        
        '''<remarks/>
        Public Event ERROR_RP_GETCompleted As ERROR_RP_GETCompletedEventHandler
        
        '''<remarks/>
        Public Event ERROR_RP_PUTCompleted As ERROR_RP_PUTCompletedEventHandler
        
        '''<remarks/>
        Public Event REESTRAPT_GETCompleted As REESTRAPT_GETCompletedEventHandler
        
        '''<remarks/>
        Public Event REESTRAPT_PUTCompleted As REESTRAPT_PUTCompletedEventHandler
        
        '''<remarks/>
        Public Event SROKCompleted As SROKCompletedEventHandler
        
        '''<remarks/>
        Public Event KONTROL_ORGCompleted As KONTROL_ORGCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/APT_RP_GET", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function APT_RP_GET(ByVal param1 As String) As APT_RP1
            ' Invoke blocks until the reply arrives, serialising the argument as document/literal
            ' wrapped per the attribute above. A SOAP fault surfaces as a SoapException thrown
            ' from here.
            Dim results() As Object = Me.Invoke("APT_RP_GET", New Object() {param1})
            ' Element 0 is the operation's return value; a null element yields Nothing.
            Return CType(results(0),APT_RP1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub APT_RP_GETAsync(ByVal param1 As String)
            ' Passes Nothing as the user state, so this call carries no token for CancelAsync to
            ' name it by.
            Me.APT_RP_GETAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub APT_RP_GETAsync(ByVal param1 As String, ByVal userState As Object)
            ' Created once and reused, so repeated calls do not allocate new delegates.
            If (Me.APT_RP_GETOperationCompleted Is Nothing) Then
                Me.APT_RP_GETOperationCompleted = AddressOf Me.OnAPT_RP_GETOperationCompleted
            End If
            ' Returns at once. The base class later invokes the callback with the outcome, and a
            ' non-null userState identifies this call to CancelAsync.
            Me.InvokeAsync("APT_RP_GET", New Object() {param1}, Me.APT_RP_GETOperationCompleted, userState)
        End Sub
        
        Private Sub OnAPT_RP_GETOperationCompleted(ByVal arg As Object)
            ' With no handler attached the outcome is dropped, including any error, so a failed
            ' call goes unnoticed.
            If (Not (Me.APT_RP_GETCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results, error and cancelled flag pass unchanged to the event arguments,
                ' whose Result getter throws when an error is present.
                RaiseEvent APT_RP_GETCompleted(Me, New APT_RP_GETCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/APT_RP_PUT", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function APT_RP_PUT(ByVal param1 As APT_RP1) As APT_RP1
            ' Sends the APT_RP1 object and returns the object the service sends back, which is a
            ' separate instance.
            Dim results() As Object = Me.Invoke("APT_RP_PUT", New Object() {param1})
            Return CType(results(0),APT_RP1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub APT_RP_PUTAsync(ByVal param1 As APT_RP1)
            Me.APT_RP_PUTAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub APT_RP_PUTAsync(ByVal param1 As APT_RP1, ByVal userState As Object)
            If (Me.APT_RP_PUTOperationCompleted Is Nothing) Then
                Me.APT_RP_PUTOperationCompleted = AddressOf Me.OnAPT_RP_PUTOperationCompleted
            End If
            ' Uses its own callback field, so APT_RP_PUT completions never raise
            ' APT_RP_GETCompleted.
            Me.InvokeAsync("APT_RP_PUT", New Object() {param1}, Me.APT_RP_PUTOperationCompleted, userState)
        End Sub
        
        Private Sub OnAPT_RP_PUTOperationCompleted(ByVal arg As Object)
            If (Not (Me.APT_RP_PUTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent APT_RP_PUTCompleted(Me, New APT_RP_PUTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ERROR_RP_GET", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ERROR_RP_GET() As ERROR1
            ' New Object(-1) {} is an empty array, so the request carries no parameters.
            Dim results() As Object = Me.Invoke("ERROR_RP_GET", New Object(-1) {})
            Return CType(results(0),ERROR1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ERROR_RP_GETAsync()
            Me.ERROR_RP_GETAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ERROR_RP_GETAsync(ByVal userState As Object)
            If (Me.ERROR_RP_GETOperationCompleted Is Nothing) Then
                Me.ERROR_RP_GETOperationCompleted = AddressOf Me.OnERROR_RP_GETOperationCompleted
            End If
            ' Starts the parameterless call without blocking; the outcome arrives through
            ' ERROR_RP_GETCompleted.
            Me.InvokeAsync("ERROR_RP_GET", New Object(-1) {}, Me.ERROR_RP_GETOperationCompleted, userState)
        End Sub
        
        Private Sub OnERROR_RP_GETOperationCompleted(ByVal arg As Object)
            If (Not (Me.ERROR_RP_GETCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ERROR_RP_GETCompleted(Me, New ERROR_RP_GETCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ERROR_RP_PUT", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ERROR_RP_PUT(ByVal param1 As ERROR1) As ERROR1
            ' Returns the ERROR1 object that the service sends back for the submitted one.
            Dim results() As Object = Me.Invoke("ERROR_RP_PUT", New Object() {param1})
            Return CType(results(0),ERROR1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ERROR_RP_PUTAsync(ByVal param1 As ERROR1)
            Me.ERROR_RP_PUTAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ERROR_RP_PUTAsync(ByVal param1 As ERROR1, ByVal userState As Object)
            If (Me.ERROR_RP_PUTOperationCompleted Is Nothing) Then
                Me.ERROR_RP_PUTOperationCompleted = AddressOf Me.OnERROR_RP_PUTOperationCompleted
            End If
            ' Same pattern as the other PUT operations: one argument, with the outcome delivered
            ' through this operation's own event.
            Me.InvokeAsync("ERROR_RP_PUT", New Object() {param1}, Me.ERROR_RP_PUTOperationCompleted, userState)
        End Sub
        
        Private Sub OnERROR_RP_PUTOperationCompleted(ByVal arg As Object)
            If (Not (Me.ERROR_RP_PUTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ERROR_RP_PUTCompleted(Me, New ERROR_RP_PUTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REESTRAPT_GET", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REESTRAPT_GET() As REESTRAPT1
            ' Takes no arguments, like ERROR_RP_GET and SROK.
            Dim results() As Object = Me.Invoke("REESTRAPT_GET", New Object(-1) {})
            Return CType(results(0),REESTRAPT1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REESTRAPT_GETAsync()
            Me.REESTRAPT_GETAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REESTRAPT_GETAsync(ByVal userState As Object)
            If (Me.REESTRAPT_GETOperationCompleted Is Nothing) Then
                Me.REESTRAPT_GETOperationCompleted = AddressOf Me.OnREESTRAPT_GETOperationCompleted
            End If
            ' The empty argument array must still be supplied to InvokeAsync.
            Me.InvokeAsync("REESTRAPT_GET", New Object(-1) {}, Me.REESTRAPT_GETOperationCompleted, userState)
        End Sub
        
        Private Sub OnREESTRAPT_GETOperationCompleted(ByVal arg As Object)
            If (Not (Me.REESTRAPT_GETCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent REESTRAPT_GETCompleted(Me, New REESTRAPT_GETCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/REESTRAPT_PUT", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function REESTRAPT_PUT(ByVal param1 As REESTRAPT1) As REESTRAPT1
            ' Blocking call that sends a REESTRAPT1 object and returns the reply cast to
            ' REESTRAPT1.
            Dim results() As Object = Me.Invoke("REESTRAPT_PUT", New Object() {param1})
            Return CType(results(0),REESTRAPT1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub REESTRAPT_PUTAsync(ByVal param1 As REESTRAPT1)
            Me.REESTRAPT_PUTAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub REESTRAPT_PUTAsync(ByVal param1 As REESTRAPT1, ByVal userState As Object)
            If (Me.REESTRAPT_PUTOperationCompleted Is Nothing) Then
                Me.REESTRAPT_PUTOperationCompleted = AddressOf Me.OnREESTRAPT_PUTOperationCompleted
            End If
            ' Completion is reported through REESTRAPT_PUTCompleted, with userState passed
            ' through.
            Me.InvokeAsync("REESTRAPT_PUT", New Object() {param1}, Me.REESTRAPT_PUTOperationCompleted, userState)
        End Sub
        
        Private Sub OnREESTRAPT_PUTOperationCompleted(ByVal arg As Object)
            If (Not (Me.REESTRAPT_PUTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent REESTRAPT_PUTCompleted(Me, New REESTRAPT_PUTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SROK", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SROK() As SROK1
            ' Parameterless call returning an SROK1 object.
            Dim results() As Object = Me.Invoke("SROK", New Object(-1) {})
            Return CType(results(0),SROK1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SROKAsync()
            Me.SROKAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SROKAsync(ByVal userState As Object)
            If (Me.SROKOperationCompleted Is Nothing) Then
                Me.SROKOperationCompleted = AddressOf Me.OnSROKOperationCompleted
            End If
            ' Outcome is delivered through SROKCompleted with the given user state.
            Me.InvokeAsync("SROK", New Object(-1) {}, Me.SROKOperationCompleted, userState)
        End Sub
        
        Private Sub OnSROKOperationCompleted(ByVal arg As Object)
            If (Not (Me.SROKCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SROKCompleted(Me, New SROKCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/KONTROL_ORG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KONTROL_ORG(ByVal param1 As String) As KONTROL_ORG1
            ' Sends a single string and returns a KONTROL_ORG1 object.
            Dim results() As Object = Me.Invoke("KONTROL_ORG", New Object() {param1})
            Return CType(results(0),KONTROL_ORG1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub KONTROL_ORGAsync(ByVal param1 As String)
            Me.KONTROL_ORGAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub KONTROL_ORGAsync(ByVal param1 As String, ByVal userState As Object)
            If (Me.KONTROL_ORGOperationCompleted Is Nothing) Then
                Me.KONTROL_ORGOperationCompleted = AddressOf Me.OnKONTROL_ORGOperationCompleted
            End If
            ' Starts the call without blocking; the outcome is raised as KONTROL_ORGCompleted.
            Me.InvokeAsync("KONTROL_ORG", New Object() {param1}, Me.KONTROL_ORGOperationCompleted, userState)
        End Sub
        
        Private Sub OnKONTROL_ORGOperationCompleted(ByVal arg As Object)
            If (Not (Me.KONTROL_ORGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler must read Error or Cancelled before Result, because Result throws in
                ' either case.
                RaiseEvent KONTROL_ORGCompleted(Me, New KONTROL_ORGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The user state names the outstanding call to cancel. A cancelled call still raises
            ' its completion event, with Cancelled set.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty string counts as non-local and is returned before parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
