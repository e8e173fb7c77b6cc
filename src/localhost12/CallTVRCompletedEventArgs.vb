' Carries the outcome of an asynchronous web service call to handlers of the delegate declared
' here. The base AsyncCompletedEventArgs keeps the error, the cancellation flag and the user
' state. The raw result array is held separately and only unpacked when Result is read.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost12
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CallTVRCompletedEventHandler(ByVal sender As Object, ByVal e As CallTVRCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CallTVRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TVR_VIAMCOD1
            Get
                ' Throws instead of returning when the call failed or was cancelled, so the cast
                ' below only runs on a successful call's results.
                Me.RaiseExceptionIfNecessary
                ' The service's return value is the first element of the results array.
                Return CType(Me.results(0),TVR_VIAMCOD1)
            End Get
        End Property
    End Class
    
End Namespace
