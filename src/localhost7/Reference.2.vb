' Carries the results of four asynchronous SOAP operations to event handlers. Each operation has a
' handler delegate and an event-args class. The class keeps the raw result array from the
' web-service invocation, and its base class keeps the error, the cancellation flag and the
' caller's state. The constructors are Friend, so only code in this assembly creates these args.
' Handlers read the typed Result property, which first checks the base error and cancellation
' state, so a failed or cancelled call surfaces as an exception instead of a bad cast.
' REGPERSONA_UP and REGPERSONAIZM_UP both yield REGPERSONA1.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost7
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REGPERSONA_MCODCompletedEventHandler(ByVal sender As Object, ByVal e As REGPERSONA_MCODCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class REGPERSONA_MCODCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw return values of the call; only element 0 is read, and it holds the operation's
        ''' return value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception, cancelled flag and user state go to the base class, which is what lets
        ''' RaiseExceptionIfNecessary and UserState work.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REGPERSONA_MCOD1
            Get
                ' Throws a TargetInvocationException wrapping the call's error if one occurred, or
                ' an InvalidOperationException if the call was cancelled, so the cast below runs
                ' only for a successful call.
                Me.RaiseExceptionIfNecessary
                ' If element 0 is Nothing, this returns Nothing; an element of another type raises
                ' InvalidCastException.
                Return CType(Me.results(0),REGPERSONA_MCOD1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REGPERSONA_UPCompletedEventHandler(ByVal sender As Object, ByVal e As REGPERSONA_UPCompletedEventArgs)
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Class REGPERSONA_UPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same pattern as the MCOD args: the base class holds the error, cancellation and user
        ''' state, and this class holds only the result array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REGPERSONA1
            Get
                Me.RaiseExceptionIfNecessary
                ' Reached only after the error and cancellation check above; element 0 is the
                ' REGPERSONA1 result.
                Return CType(Me.results(0),REGPERSONA1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REGPERSONAIZM_UPCompletedEventHandler(ByVal sender As Object, ByVal e As REGPERSONAIZM_UPCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class REGPERSONAIZM_UPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REGPERSONA1
            Get
                Me.RaiseExceptionIfNecessary
                ' REGPERSONA1 is the same result type that the REGPERSONA_UP args return.
                Return CType(Me.results(0),REGPERSONA1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REGPERS_FIOSSCompletedEventHandler(ByVal sender As Object, ByVal e As REGPERS_FIOSSCompletedEventArgs)
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Class REGPERS_FIOSSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REGPERS_FIOSS1
            Get
                Me.RaiseExceptionIfNecessary
                ' The same error and cancellation check comes first, so a failed call never
                ' reaches this cast.
                Return CType(Me.results(0),REGPERS_FIOSS1)
            End Get
        End Property
    End Class
    
End Namespace
