' Carries the outcome of an asynchronous CallAPTEKA call to handlers of the completion delegate
' declared here. The base class keeps the error, the cancellation flag and the caller's state,
' while the raw results array is held privately and only unwrapped when Result is read.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost20
   
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CallAPTEKACompletedEventHandler(ByVal sender As Object, ByVal e As CallAPTEKACompletedEventArgs)
   
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CallAPTEKACompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As APTEKA1
            Get
                ' Throws when the call failed or was cancelled, so Result never returns data from
                ' an unsuccessful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),APTEKA1)
            End Get
        End Property
    End Class
End Namespace
