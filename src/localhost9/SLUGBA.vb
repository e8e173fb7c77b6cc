Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost9
    
    ''' <summary>
    ''' Unlike the NOZOLOG proxy, this client declares no web methods. Its constructor only takes
    ''' the address from the settings and does nothing with default credentials for local addresses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SLUGBASoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class SLUGBA
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.REGISTR_localhost9_SLUGBA
        End Sub
    End Class
    
End Namespace
