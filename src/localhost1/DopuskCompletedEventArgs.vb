' Carries the outcome of an asynchronous Dopusk service call to handlers of the completion event.
' The proxy builds it from the invocation's results array, error, cancellation flag and caller
' state, and Result unpacks the first element as DOPUSK1.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost1
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub DopuskCompletedEventHandler(ByVal sender As Object, ByVal e As DopuskCompletedEventArgs)
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Class DopuskCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw objects returned by the call; only index 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As DOPUSK1
            Get
                ' Throws if the call failed or was cancelled, so the cast below only runs on a
                ' completed call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DOPUSK1)
            End Get
        End Property
    End Class
    
End Namespace
