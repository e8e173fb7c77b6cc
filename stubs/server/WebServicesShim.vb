' Compile-only stand-ins for the System.Web.Services types that the client's proxy classes name
' (src/localhost*): .NET has no System.Web.Services, and the server compiles those files only for
' their typed DataSets. The proxies are never used on the server.
Namespace Global.System.Web.Services
    <AttributeUsage(AttributeTargets.Class, AllowMultiple:=True)>
    Public Class WebServiceBindingAttribute
        Inherits Attribute
        Public Property Name As String
        Public Property [Namespace] As String
    End Class
End Namespace

Namespace Global.System.Web.Services.Description
    Public Enum SoapBindingUse
        [Default]
        Encoded
        Literal
    End Enum
End Namespace

Namespace Global.System.Web.Services.Protocols
    Public Enum SoapParameterStyle
        [Default]
        Bare
        Wrapped
    End Enum

    <AttributeUsage(AttributeTargets.Method)>
    Public Class SoapDocumentMethodAttribute
        Inherits Attribute
        ''' <summary>
        ''' The action argument is dropped here, unlike System.Web.Services, which keeps it as the
        ''' Action property.
        ''' </summary>
        Public Sub New(action As String)
        End Sub
        Public Property RequestElementName As String
        Public Property RequestNamespace As String
        Public Property ResponseElementName As String
        Public Property ResponseNamespace As String
        Public Property Use As Description.SoapBindingUse
        Public Property ParameterStyle As SoapParameterStyle
    End Class

    Public Class InvokeCompletedEventArgs
        Inherits ComponentModel.AsyncCompletedEventArgs
        Public Sub New()
            MyBase.New(Nothing, False, Nothing)
        End Sub
        Public ReadOnly Property Results As Object()
    End Class

    Public Class SoapHttpClientProtocol
        Inherits ComponentModel.Component
        Public Property Url As String
        Public Property UseDefaultCredentials As Boolean
        Public Property Credentials As Net.ICredentials
        ''' <summary>
        ''' Invoke and InvokeAsync throw NotSupportedException here, unlike System.Web.Services,
        ''' where they send the SOAP request.
        ''' </summary>
        Protected Function Invoke(methodName As String, parameters As Object()) As Object()
            Throw New NotSupportedException()
        End Function
        Protected Sub InvokeAsync(methodName As String, parameters As Object(), callback As Threading.SendOrPostCallback, userState As Object)
            Throw New NotSupportedException()
        End Sub
        Public Sub CancelAsync(userState As Object)
        End Sub
    End Class
End Namespace
