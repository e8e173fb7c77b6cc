' Carries the outcome of asynchronous SOAP calls back to their callers, with a handler delegate
' and an event-args class built on AsyncCompletedEventArgs for each of five operations. A client
' proxy builds the args from the finished call's result array, error, cancellation flag and caller
' state, then passes them to the matching handler. Reading Result first rethrows any recorded
' failure or cancellation. Only after that does it cast the first element of the stored array to
' the operation's return type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost18
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ERROR_RP_GETCompletedEventHandler(ByVal sender As Object, ByVal e As ERROR_RP_GETCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ERROR_RP_GETCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values returned by the service call. Only element zero is read, and it holds the
        ''' operation's return value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly, such as a proxy's completion callback, can build one. The
        ''' base class keeps exception and cancelled, and these decide whether Result throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ERROR1
            Get
                ' Throws a TargetInvocationException wrapping the stored error if one was set, or
                ' an InvalidOperationException if the call was cancelled. Running this first means
                ' a failed or cancelled call never reaches the array access below.
                Me.RaiseExceptionIfNecessary
                ' Result is worked out on every read, so each read repeats both the failure check
                ' and the cast. A value of another type in slot zero makes the cast throw.
                Return CType(Me.results(0),ERROR1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ERROR_RP_PUTCompletedEventHandler(ByVal sender As Object, ByVal e As ERROR_RP_PUTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ERROR_RP_PUTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the ERROR_RP_GET args: index zero is the PUT operation's return value,
        ''' also typed ERROR1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ERROR1
            Get
                ' Same guard as the GET variant. Handlers can check e.Error or e.Cancelled before
                ' reading Result to avoid this exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ERROR1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REESTRAPT_GETCompletedEventHandler(ByVal sender As Object, ByVal e As REESTRAPT_GETCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class REESTRAPT_GETCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the REESTRAPT_GET reply, which is read only through Result below.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REESTRAPT1
            Get
                ' Rethrows the stored error or cancellation before any cast is tried.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),REESTRAPT1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REESTRAPT_PUTCompletedEventHandler(ByVal sender As Object, ByVal e As REESTRAPT_PUTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class REESTRAPT_PUTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for REESTRAPT_PUT. Its return type is REESTRAPT1, the same as the GET variant,
        ''' so code that consumes that type works with either handler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REESTRAPT1
            Get
                ' Runs the guard first and then the cast, in the same order as every other Result
                ' getter here.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),REESTRAPT1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SROKCompletedEventHandler(ByVal sender As Object, ByVal e As SROKCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SROKCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the SROK operation, typed SROK1 when read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SROK1
            Get
                ' A handler that ignores e.Error gets the stored failure thrown here when it reads
                ' Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SROK1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub KONTROL_ORGCompletedEventHandler(ByVal sender As Object, ByVal e As KONTROL_ORGCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KONTROL_ORGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for KONTROL_ORG. The cast to KONTROL_ORG1 happens only when Result is read, not
        ''' when the args are built.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As KONTROL_ORG1
            Get
                ' As with the others, reading Result after a failed call raises the exception here
                ' instead of returning a value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),KONTROL_ORG1)
            End Get
        End Property
    End Class
    
End Namespace
