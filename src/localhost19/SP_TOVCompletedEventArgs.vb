' Carries the outcome of an asynchronous SP_TOV call to SP_TOVCompletedEventHandler subscribers.
' It holds the raw results array, and the base class holds the error, cancellation flag and user
' state.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics

Namespace localhost19
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SP_TOVCompletedEventHandler(ByVal sender As Object, ByVal e As SP_TOVCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SP_TOVCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw response values; Result reads element 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SP_TOV1
            Get
                ' Throws if the call failed or was cancelled, so the cast below runs only after a
                ' successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SP_TOV1)
            End Get
        End Property
    End Class
    
End Namespace
