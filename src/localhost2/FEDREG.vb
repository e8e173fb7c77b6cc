' A SOAP client for two remote operations: FEDREG_SFIO takes four strings and FEDREG_KAT takes
' one, and each can be called blocking through Invoke or asynchronously through InvokeAsync. The
' endpoint address is read from the application settings when the object is built. Each async call
' sets up a callback the first time it is needed. When the request ends, that callback passes the
' results, error, cancellation flag and user state into typed event arguments and raises the
' matching Completed event. Url and UseDefaultCredentials share a flag that records whether
' credentials were chosen explicitly, so default credentials switched on for a localhost address
' are switched off when the address moves elsewhere.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost2
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="FEDREGSoap", [Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class FEDREG
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callback handed to InvokeAsync for FEDREG_SFIO; it is created on the first async call
        ''' and reused afterwards.
        ''' </summary>
        Private FEDREG_SFIOOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FEDREG_KATOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has assigned UseDefaultCredentials or the starting address was not a
        ''' localhost one; while it is false, setting Url may turn default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = Global.REGISTR.My.MySettings.Default.REGISTR_localhost2_FEDREG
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
                ' Default credentials are dropped only when the address moves from localhost to
                ' somewhere else and nobody set them explicitly; this test reads the old
                ' MyBase.Url before the next statement replaces it.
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
                ' Any assignment, even False, stops a later Url change from touching the
                ' credential setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event FEDREG_SFIOCompleted As FEDREG_SFIOCompletedEventHandler
        
        '''<remarks/>
        Public Event FEDREG_KATCompleted As FEDREG_KATCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FEDREG_SFIO", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FEDREG_SFIO(ByVal param1 As String, ByVal param2 As String, ByVal param3 As String, ByVal param4 As String) As FEDREG_SFIO1
            ' Invoke returns the deserialized response parts; element 0 is the operation's return
            ' value.
            Dim results() As Object = Me.Invoke("FEDREG_SFIO", New Object() {param1, param2, param3, param4})
            Return CType(results(0),FEDREG_SFIO1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FEDREG_SFIOAsync(ByVal param1 As String, ByVal param2 As String, ByVal param3 As String, ByVal param4 As String)
            ' Forwards with Nothing as the user state that comes back in the completion event
            ' args.
            Me.FEDREG_SFIOAsync(param1, param2, param3, param4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FEDREG_SFIOAsync(ByVal param1 As String, ByVal param2 As String, ByVal param3 As String, ByVal param4 As String, ByVal userState As Object)
            If (Me.FEDREG_SFIOOperationCompleted Is Nothing) Then
                Me.FEDREG_SFIOOperationCompleted = AddressOf Me.OnFEDREG_SFIOOperationCompleted
            End If
            ' The userState given here travels to the event args and is the value CancelAsync uses
            ' to pick out this call.
            Me.InvokeAsync("FEDREG_SFIO", New Object() {param1, param2, param3, param4}, Me.FEDREG_SFIOOperationCompleted, userState)
        End Sub
        
        Private Sub OnFEDREG_SFIOOperationCompleted(ByVal arg As Object)
            ' FEDREG_SFIOCompletedEvent is the delegate field Visual Basic creates behind the
            ' event; if no handler is attached, the finished result is dropped.
            If (Not (Me.FEDREG_SFIOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base args' Results, Error, Cancelled and UserState are passed unchanged into
                ' the typed args that handlers receive.
                RaiseEvent FEDREG_SFIOCompleted(Me, New FEDREG_SFIOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FEDREG_KAT", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FEDREG_KAT(ByVal param1 As String) As FEDREG_KAT1
            ' Same pattern as FEDREG_SFIO: results(0) holds the FEDREG_KAT1 response.
            Dim results() As Object = Me.Invoke("FEDREG_KAT", New Object() {param1})
            Return CType(results(0),FEDREG_KAT1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FEDREG_KATAsync(ByVal param1 As String)
            Me.FEDREG_KATAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FEDREG_KATAsync(ByVal param1 As String, ByVal userState As Object)
            ' Uses its own field, so the two operations keep separate callbacks and raise separate
            ' events.
            If (Me.FEDREG_KATOperationCompleted Is Nothing) Then
                Me.FEDREG_KATOperationCompleted = AddressOf Me.OnFEDREG_KATOperationCompleted
            End If
            Me.InvokeAsync("FEDREG_KAT", New Object() {param1}, Me.FEDREG_KATOperationCompleted, userState)
        End Sub
        
        Private Sub OnFEDREG_KATOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is subscribed.
            If (Not (Me.FEDREG_KATCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FEDREG_KATCompleted(Me, New FEDREG_KATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending async call that was started with this user state.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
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
