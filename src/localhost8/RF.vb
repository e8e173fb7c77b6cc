' Client proxy for a SOAP web service with one parameterless operation, RF. The operation can be
' called synchronously through CallRF, or asynchronously through CallRFAsync with the result
' delivered by the CallRFCompleted event. The endpoint URL comes from application settings. Url
' and UseDefaultCredentials are shadowed so that useDefaultCredentialsSetExplicitly records
' whether credentials were chosen by the caller or set automatically for a localhost endpoint.
' Moving Url away from localhost undoes only the automatic choice.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost8
    
    ''' <summary>
    ''' Ties the class to the RFSoap binding in the tempuri.org namespace, which CallRF's request
    ''' and response elements also use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RFSoap", [Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RF
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first asynchronous call and reused for every later one.
        ''' </summary>
        Private CallRFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while UseDefaultCredentials was set by the constructor for a localhost URL;
        ''' any assignment through the shadowed property makes it true.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.REGISTR_localhost8_RF
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property sets the flag to true, so the next line
                ' must clear it to record that this choice was automatic.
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
                ' Writes to the base directly and marks the value as the caller's, so a later Url
                ' change will not reset it.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event CallRFCompleted As CallRFCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RF", RequestElementName:="RF", RequestNamespace:="http://tempuri.org/", ResponseElementName:="RFResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallRF() As <System.Xml.Serialization.XmlElementAttribute("RFResult")> RF1
            ' Sends the RF request with no parameters; element 0 of the response is the RFResult
            ' element, deserialized as RF1.
            Dim results() As Object = Me.Invoke("CallRF", New Object(-1) {})
            Return CType(results(0),RF1)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CallRFAsync()
            Me.CallRFAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CallRFAsync(ByVal userState As Object)
            If (Me.CallRFOperationCompleted Is Nothing) Then
                Me.CallRFOperationCompleted = AddressOf Me.OnCallRFOperationCompleted
            End If
            ' Returns at once; the outcome arrives later through OnCallRFOperationCompleted with
            ' the same userState.
            Me.InvokeAsync("CallRF", New Object(-1) {}, Me.CallRFOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallRFOperationCompleted(ByVal arg As Object)
            ' Builds event args only when a handler is attached. arg is the
            ' InvokeCompletedEventArgs from InvokeAsync, and its Results, Error, Cancelled and
            ' UserState are handed on unchanged.
            If (Not (Me.CallRFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallRFCompleted(Me, New CallRFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call started with this userState; handlers then see a cancelled
            ' result.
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
