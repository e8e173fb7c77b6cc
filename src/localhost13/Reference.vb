' Carries the outcome of asynchronous OTKREPLEN_GET and OTKREPLEN_UP calls to their completion
' handlers. When a call finishes, the proxy builds one of these argument objects from the returned
' object array, any error, the cancel flag and the caller's state. A handler then reads Result to
' get the typed OTKREPLEN1 response.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost13

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub OTKREPLEN_GETCompletedEventHandler(ByVal sender As Object, ByVal e As OTKREPLEN_GETCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OTKREPLEN_GETCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw response values of the call; element 0 holds the deserialized return value.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As OTKREPLEN1
            Get
                ' Throws instead of returning when the call failed or was cancelled, so handlers
                ' should check Error or Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),OTKREPLEN1)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub OTKREPLEN_UPCompletedEventHandler(ByVal sender As Object, ByVal e As OTKREPLEN_UPCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OTKREPLEN_UPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As OTKREPLEN1
            Get
                ' Same guard as the GET result; the UP call also returns its OTKREPLEN1 in element
                ' 0.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),OTKREPLEN1)
            End Get
        End Property
    End Class
End Namespace
