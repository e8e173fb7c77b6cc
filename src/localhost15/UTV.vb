' Wraps a SOAP web service in a client class built on SoapHttpClientProtocol, exposing five
' operations, each as a blocking call plus a pair of async overloads. Blocking calls pass the
' operation name and an ordered parameter array to Invoke and cast the first result. Async calls
' lazily create one SendOrPostCallback per operation and hand it to InvokeAsync. On completion
' that callback wraps the outcome in a typed event-args object and raises the matching Completed
' event. Url and UseDefaultCredentials are shadowed so that default credentials switched on
' automatically for a local endpoint are switched off again when the URL moves elsewhere.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost15
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="UTVSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class UTV
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each completion callback field stays Nothing until its operation is first called
        ''' asynchronously, and the same delegate is reused for later calls.
        ''' </summary>
        Private UTV_PDOCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LISTUTV_GETOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LISTUTV_PUTOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LISTUTV_IDPACIENTOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LISTUTV_COMPLEXOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were turned on by the constructor itself; any write
        ''' through the shadowed UseDefaultCredentials property sets it True, after which Url
        ''' changes leave credentials alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter, so whether credentials change
            ' depends on the base URL held before it.
            Me.Url = My.MySettings.Default.REGISTR_localhost15_UTV
            ' Local means host "localhost" on a port of 1024 or above, for example localhost on
            ' port 8080.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The shadowed setter marks the flag True, so the next line must come after it to
                ' record that this setting was automatic; swapping them would leave the flag True.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local service the constructor never touched credentials, so the flag
                ' is set True and the Url setter will never clear them.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three tests must hold: the old URL was local, credentials were set
                ' automatically, and the new URL is not local. For example, moving from localhost
                ' port 8080 to a remote host clears them. Because of AndAlso, the new value is
                ' only parsed into a Uri when the first two tests pass, and a malformed string
                ' then throws before the URL is stored.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' The base property is written directly so the flag stays False.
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
                ' Any caller-made choice, even repeating the current value, stops the Url setter
                ' from overriding credentials later.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event UTV_PDOCCompleted As UTV_PDOCCompletedEventHandler
        
        '''<remarks/>
        Public Event LISTUTV_GETCompleted As LISTUTV_GETCompletedEventHandler
        
        '''<remarks/>
        Public Event LISTUTV_PUTCompleted As LISTUTV_PUTCompletedEventHandler
        
        '''<remarks/>
        Public Event LISTUTV_IDPACIENTCompleted As LISTUTV_IDPACIENTCompletedEventHandler
        
        '''<remarks/>
        Public Event LISTUTV_COMPLEXCompleted As LISTUTV_COMPLEXCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UTV_PDOC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UTV_PDOC(ByVal param1 As String, ByVal param2 As String) As UTV1
            ' Invoke sends param1 and param2 in that order as the wrapped request elements; SOAP
            ' faults and transport errors surface as exceptions here. results(0) holds the
            ' response's return value, cast to UTV1.
            Dim results() As Object = Me.Invoke("UTV_PDOC", New Object() {param1, param2})
            Return CType(results(0),UTV1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UTV_PDOCAsync(ByVal param1 As String, ByVal param2 As String)
            ' Passes Nothing as user state, so this call cannot be singled out for CancelAsync.
            Me.UTV_PDOCAsync(param1, param2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UTV_PDOCAsync(ByVal param1 As String, ByVal param2 As String, ByVal userState As Object)
            If (Me.UTV_PDOCOperationCompleted Is Nothing) Then
                Me.UTV_PDOCOperationCompleted = AddressOf Me.OnUTV_PDOCOperationCompleted
            End If
            ' The user state keys the pending operation; while one is still pending, InvokeAsync
            ' rejects another that reuses the same non-null state object.
            Me.InvokeAsync("UTV_PDOC", New Object() {param1, param2}, Me.UTV_PDOCOperationCompleted, userState)
        End Sub
        
        Private Sub OnUTV_PDOCOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when no handler is attached, so the outcome is
            ' discarded without building event args.
            If (Not (Me.UTV_PDOCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied straight from the base-class
                ' arguments; the typed args object reads the result from Results.
                RaiseEvent UTV_PDOCCompleted(Me, New UTV_PDOCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LISTUTV_GET", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LISTUTV_GET() As LIST_UTV1
            ' New Object(-1) {} is a zero-length array, so the request carries no parameters.
            Dim results() As Object = Me.Invoke("LISTUTV_GET", New Object(-1) {})
            Return CType(results(0),LIST_UTV1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LISTUTV_GETAsync()
            Me.LISTUTV_GETAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LISTUTV_GETAsync(ByVal userState As Object)
            If (Me.LISTUTV_GETOperationCompleted Is Nothing) Then
                Me.LISTUTV_GETOperationCompleted = AddressOf Me.OnLISTUTV_GETOperationCompleted
            End If
            ' As with the other async calls, completion arrives through the shared callback field
            ' rather than a return value.
            Me.InvokeAsync("LISTUTV_GET", New Object(-1) {}, Me.LISTUTV_GETOperationCompleted, userState)
        End Sub
        
        Private Sub OnLISTUTV_GETOperationCompleted(ByVal arg As Object)
            If (Not (Me.LISTUTV_GETCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LISTUTV_GETCompleted(Me, New LISTUTV_GETCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LISTUTV_PUT", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LISTUTV_PUT(ByVal param1 As LIST_UTV1) As LIST_UTV1
            ' The LIST_UTV1 argument is serialized as the single request element, and the response
            ' is cast back to LIST_UTV1.
            Dim results() As Object = Me.Invoke("LISTUTV_PUT", New Object() {param1})
            Return CType(results(0),LIST_UTV1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LISTUTV_PUTAsync(ByVal param1 As LIST_UTV1)
            Me.LISTUTV_PUTAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LISTUTV_PUTAsync(ByVal param1 As LIST_UTV1, ByVal userState As Object)
            If (Me.LISTUTV_PUTOperationCompleted Is Nothing) Then
                Me.LISTUTV_PUTOperationCompleted = AddressOf Me.OnLISTUTV_PUTOperationCompleted
            End If
            ' Only param1 is sent; userState stays on the client and is handed back in the
            ' completion args.
            Me.InvokeAsync("LISTUTV_PUT", New Object() {param1}, Me.LISTUTV_PUTOperationCompleted, userState)
        End Sub
        
        Private Sub OnLISTUTV_PUTOperationCompleted(ByVal arg As Object)
            If (Not (Me.LISTUTV_PUTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LISTUTV_PUTCompleted(Me, New LISTUTV_PUTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LISTUTV_IDPACIENT", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LISTUTV_IDPACIENT(ByVal param1 As String) As LIST_UTV1
            ' The single string argument becomes the only request element.
            Dim results() As Object = Me.Invoke("LISTUTV_IDPACIENT", New Object() {param1})
            Return CType(results(0),LIST_UTV1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LISTUTV_IDPACIENTAsync(ByVal param1 As String)
            Me.LISTUTV_IDPACIENTAsync(param1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LISTUTV_IDPACIENTAsync(ByVal param1 As String, ByVal userState As Object)
            If (Me.LISTUTV_IDPACIENTOperationCompleted Is Nothing) Then
                Me.LISTUTV_IDPACIENTOperationCompleted = AddressOf Me.OnLISTUTV_IDPACIENTOperationCompleted
            End If
            ' A second call made before the first finishes reuses the same callback; handlers tell
            ' the calls apart by UserState.
            Me.InvokeAsync("LISTUTV_IDPACIENT", New Object() {param1}, Me.LISTUTV_IDPACIENTOperationCompleted, userState)
        End Sub
        
        Private Sub OnLISTUTV_IDPACIENTOperationCompleted(ByVal arg As Object)
            If (Not (Me.LISTUTV_IDPACIENTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LISTUTV_IDPACIENTCompleted(Me, New LISTUTV_IDPACIENTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LISTUTV_COMPLEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LISTUTV_COMPLEX() As LIST_UTVCOMPLEX1
            ' No parameters are sent, and the result is cast to LIST_UTVCOMPLEX1 rather than
            ' LIST_UTV1.
            Dim results() As Object = Me.Invoke("LISTUTV_COMPLEX", New Object(-1) {})
            Return CType(results(0),LIST_UTVCOMPLEX1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LISTUTV_COMPLEXAsync()
            Me.LISTUTV_COMPLEXAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LISTUTV_COMPLEXAsync(ByVal userState As Object)
            If (Me.LISTUTV_COMPLEXOperationCompleted Is Nothing) Then
                Me.LISTUTV_COMPLEXOperationCompleted = AddressOf Me.OnLISTUTV_COMPLEXOperationCompleted
            End If
            Me.InvokeAsync("LISTUTV_COMPLEX", New Object(-1) {}, Me.LISTUTV_COMPLEXOperationCompleted, userState)
        End Sub
        
        Private Sub OnLISTUTV_COMPLEXOperationCompleted(ByVal arg As Object)
            ' Same guard as the other completion handlers: without a subscriber the completed call
            ' has no visible effect.
            If (Not (Me.LISTUTV_COMPLEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LISTUTV_COMPLEXCompleted(Me, New LISTUTV_COMPLEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending operation that was started with this same userState object.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' String.Empty is compared by reference here, so a null or empty-literal URL counts as
            ' not local without parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw, and that exception
            ' reaches the caller.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
