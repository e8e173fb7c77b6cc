' Passes the outcome of an asynchronous TLPU call to event handlers. The constructor stores the
' raw result array with the error, cancellation flag and caller state. Result returns the first
' array element as TLPU1, but only after the base class has checked for failure or cancellation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost3
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub TLPUCompletedEventHandler(ByVal sender As Object, ByVal e As TLPUCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TLPUCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TLPU1
            Get
                ' This throws when the call recorded an error or was cancelled, so the handler
                ' sees that failure instead of a cast value.
                Me.RaiseExceptionIfNecessary
                ' The service response sits at index 0 of the results array.
                Return CType(Me.results(0),TLPU1)
            End Get
        End Property
    End Class
    
End Namespace
