' Defines the argument types passed to completion events of asynchronous SOAP calls. Each
' operation gets a handler delegate and an AsyncCompletedEventArgs subclass that keeps the raw
' result array. Its Result getter first calls RaiseExceptionIfNecessary, so reading the result of
' a failed or cancelled call throws instead of returning a value. Otherwise the getter casts the
' array's first element to that operation's return type. The constructors are Friend, so only code
' in the same assembly can create these objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost17
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REG_PERSONA_VKLCompletedEventHandler(ByVal sender As Object, ByVal e As REG_PERSONA_VKLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class REG_PERSONA_VKLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the decoded response values handed over when the call completes; only element 0 is
        ''' ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The parameters mirror InvokeCompletedEventArgs, so a completion callback can pass its
        ''' Results, Error, Cancelled and UserState straight through.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error, the cancelled flag and the user state, which
            ' RaiseExceptionIfNecessary checks later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REG_PERSONA_VKL1
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, or
                ' InvalidOperationException when it was cancelled, so no cast happens on a failed
                ' call.
                Me.RaiseExceptionIfNecessary
                ' A null element yields Nothing. An element of another type throws
                ' InvalidCastException. A null or empty array throws before any cast.
                Return CType(Me.results(0),REG_PERSONA_VKL1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REG_PERSONA_VKL_MOCompletedEventHandler(ByVal sender As Object, ByVal e As REG_PERSONA_VKL_MOCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class REG_PERSONA_VKL_MOCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same contract as the other completion argument types; only the type that Result casts to
        ''' differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REG_PERSONA_VKL_MO1
            Get
                ' Must come before the cast, because a failed call has no usable results.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),REG_PERSONA_VKL_MO1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REG_PERSONA_VKL_MCODCompletedEventHandler(ByVal sender As Object, ByVal e As REG_PERSONA_VKL_MCODCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class REG_PERSONA_VKL_MCODCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array is kept exactly as the caller supplied it; nothing here checks its
        ''' length.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REG_PERSONA1
            Get
                Me.RaiseExceptionIfNecessary
                ' The result type here is REG_PERSONA1, not a type named after this operation.
                Return CType(Me.results(0),REG_PERSONA1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REG_PERSONA_OTKREPL_GETCompletedEventHandler(ByVal sender As Object, ByVal e As REG_PERSONA_OTKREPL_GETCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class REG_PERSONA_OTKREPL_GETCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the outcome of the REG_PERSONA_OTKREPL_GET call for the event handler to read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REG_PERSONA_OTKREPL1
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the same REG_PERSONA_OTKREPL1 type that the PUT operation's Result below
                ' returns.
                Return CType(Me.results(0),REG_PERSONA_OTKREPL1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REG_PERSONA_OTKREPL_PUTCompletedEventHandler(ByVal sender As Object, ByVal e As REG_PERSONA_OTKREPL_PUTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class REG_PERSONA_OTKREPL_PUTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the outcome of the REG_PERSONA_OTKREPL_PUT call; its shape matches the GET
        ''' counterpart above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REG_PERSONA_OTKREPL1
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws first on error or cancellation, then casts element 0 exactly as the GET
                ' variant does.
                Return CType(Me.results(0),REG_PERSONA_OTKREPL1)
            End Get
        End Property
    End Class
    
End Namespace
