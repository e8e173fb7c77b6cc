' Defines the completion delegates and event argument types for two asynchronous calls, APT_RP_GET
' and APT_RP_PUT. Each argument type keeps the results array passed to its Friend constructor,
' together with the error, cancel flag and user state held by the base. Result exposes element 0
' of that array as an APT_RP1.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost18
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub APT_RP_GETCompletedEventHandler(ByVal sender As Object, ByVal e As APT_RP_GETCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class APT_RP_GETCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw return values; Result reads only index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' RaiseExceptionIfNecessary throws if the call failed or was cancelled, so check Error and
        ''' Cancelled before reading Result. Otherwise element 0 is cast to APT_RP1.
        ''' </summary>
        Public ReadOnly Property Result() As APT_RP1
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),APT_RP1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub APT_RP_PUTCompletedEventHandler(ByVal sender As Object, ByVal e As APT_RP_PUTCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class APT_RP_PUTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same rule as the GET result: reading Result throws if the call failed or was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As APT_RP1
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),APT_RP1)
            End Get
        End Property
    End Class
    
End Namespace
