' Typed completion event arguments and matching handler delegates for three asynchronous
' operations: CallRECEPT, RECEPT_OGRNLPU and RECEPT_MO. Each args class keeps the results array it
' is given, and passes the error, cancellation flag and user state to AsyncCompletedEventArgs. Its
' Result property rethrows any failure first and then casts the first element to that operation's
' response type.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost21
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CallRECEPTCompletedEventHandler(ByVal sender As Object, ByVal e As CallRECEPTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CallRECEPTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response parts from the finished call; only element 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these args, for example a client's
        ''' completion callback.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RECEPT1
            Get
                ' Throws TargetInvocationException wrapping Error if the call failed, or
                ' InvalidOperationException if it was cancelled, so results is read only after a
                ' successful call.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element casts to Nothing, and an element of any other type throws
                ' InvalidCastException.
                Return CType(Me.results(0),RECEPT1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RECEPT_OGRNLPUCompletedEventHandler(ByVal sender As Object, ByVal e As RECEPT_OGRNLPUCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RECEPT_OGRNLPUCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same role as in CallRECEPTCompletedEventArgs: the raw response parts, of which element 0
        ''' is the result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As recept_ogrn_lpu1
            Get
                ' Guards the read below so that failed or cancelled calls throw instead of
                ' returning stale or missing data.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),recept_ogrn_lpu1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub RECEPT_MOCompletedEventHandler(ByVal sender As Object, ByVal e As RECEPT_MOCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RECEPT_MOCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response parts for RECEPT_MO, held as given by the caller of the constructor.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As recept_mo1
            Get
                ' Same check as the other Result properties, done before element 0 is cast to
                ' recept_mo1.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),recept_mo1)
            End Get
        End Property
    End Class
End Namespace
