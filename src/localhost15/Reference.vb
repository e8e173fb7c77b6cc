' Defines the completion delegates and event-argument classes for five asynchronous web service
' operations: UTV_PDOC, LISTUTV_GET, LISTUTV_PUT, LISTUTV_IDPACIENT and LISTUTV_COMPLEX. A proxy's
' completion callback builds one argument object from the raw results array, the error, the
' cancellation flag and the user state, then passes it to the matching handler delegate. Error,
' cancellation and user state go to AsyncCompletedEventArgs, which exposes them and enforces them.
' Reading Result calls RaiseExceptionIfNecessary first, so a failed or cancelled call throws
' instead of returning data. On success, element 0 of the array is cast to the operation's return
' type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost15
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub UTV_PDOCCompletedEventHandler(ByVal sender As Object, ByVal e As UTV_PDOCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UTV_PDOCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values of the finished call, with the operation's return value at
        ''' index 0. The field refers to the caller's array rather than a copy.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments. The base constructor
        ''' stores the error, cancellation flag and user state that RaiseExceptionIfNecessary and
        ''' the Error, Cancelled and UserState properties rely on.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UTV1
            Get
                ' Throws InvalidOperationException if the call was cancelled, or a
                ' TargetInvocationException wrapping Error if it failed. Element 0 is therefore
                ' read only after a successful call.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off this is a runtime conversion. A Nothing element yields
                ' Nothing, and an element of another type throws InvalidCastException.
                Return CType(Me.results(0),UTV1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LISTUTV_GETCompletedEventHandler(ByVal sender As Object, ByVal e As LISTUTV_GETCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LISTUTV_GETCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same results layout as the other argument classes; only the type that Result casts to
        ''' differs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LIST_UTV1
            Get
                Me.RaiseExceptionIfNecessary
                ' LISTUTV_GET, LISTUTV_PUT and LISTUTV_IDPACIENT all deliver a LIST_UTV1 as their
                ' result.
                Return CType(Me.results(0),LIST_UTV1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LISTUTV_PUTCompletedEventHandler(ByVal sender As Object, ByVal e As LISTUTV_PUTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LISTUTV_PUTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LIST_UTV1
            Get
                ' The guard comes before the array access, so a cancelled LISTUTV_PUT call never
                ' has its results read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LIST_UTV1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LISTUTV_IDPACIENTCompletedEventHandler(ByVal sender As Object, ByVal e As LISTUTV_IDPACIENTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LISTUTV_IDPACIENTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LIST_UTV1
            Get
                Me.RaiseExceptionIfNecessary
                ' Check error and cancellation first; an unchecked handler that reads Result on a
                ' failed call gets the exception here.
                Return CType(Me.results(0),LIST_UTV1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub LISTUTV_COMPLEXCompletedEventHandler(ByVal sender As Object, ByVal e As LISTUTV_COMPLEXCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LISTUTV_COMPLEXCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LIST_UTVCOMPLEX1
            Get
                Me.RaiseExceptionIfNecessary
                ' LISTUTV_COMPLEX is the only operation here whose result is a LIST_UTVCOMPLEX1.
                Return CType(Me.results(0),LIST_UTVCOMPLEX1)
            End Get
        End Property
    End Class
    
End Namespace
