Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost2
    
    ''' <summary>
    ''' FEDREG_SFIO1 declares no tables of its own, so any tables and rows in a service reply are
    ''' taken in by the base DataSet's reading. The XmlSchemaProvider attribute makes XmlSerializer
    ''' call GetTypedDataSetSchema to get the type's schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlRootAttribute("FEDREG_SFIO1"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEDREG_SFIO1
        Inherits System.Data.DataSet
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' DataSetName and Namespace name the root element and the XML namespace of the schema
            ' that GetSchemaSerializable writes. GetTypedDataSetSchema copies the same namespace
            ' into its wildcard.
            Me.DataSetName = "FEDREG_SFIO1"
            Me.Namespace = "http://tempuri.org/FEDREG_SFIO1.xsd"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' Writes this DataSet's schema into memory and parses it back as an XmlSchema object.
            ' The position is reset to 0 because writing leaves the stream at its end, where the
            ' reader would find nothing.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Adds the full DataSet schema to the caller's set and returns a complex type whose
            ' only content is an xs:any wildcard in the DataSet's namespace. The element's body is
            ' therefore checked against that added schema rather than spelled out here. A new
            ' instance is built on each call just to read its schema and namespace.
            Dim ds As FEDREG_SFIO1 = New FEDREG_SFIO1()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Built the same way as FEDREG_SFIO1, with its own name and namespace, and likewise declares
    ''' no tables.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlRootAttribute("FEDREG_KAT1"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEDREG_KAT1
        Inherits System.Data.DataSet
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.DataSetName = "FEDREG_KAT1"
            Me.Namespace = "http://tempuri.org/FEDREG_KAT1.xsd"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' Same write, rewind and read sequence as in FEDREG_SFIO1. Without the rewind the
            ' schema read would start at the end of the stream.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As FEDREG_KAT1 = New FEDREG_KAT1()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FEDREG_SFIOCompletedEventHandler(ByVal sender As Object, ByVal e As FEDREG_SFIOCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEDREG_SFIOCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned by the web method call. Index 0 is the method's return value,
        ''' which Result casts.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FEDREG_SFIO1
            Get
                ' Throws instead of returning when the call failed (the error wrapped in a
                ' TargetInvocationException) or was cancelled (InvalidOperationException). Result
                ' can therefore only be read after a successful completion, so handlers should
                ' check Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FEDREG_SFIO1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FEDREG_KATCompletedEventHandler(ByVal sender As Object, ByVal e As FEDREG_KATCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FEDREG_KATCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as FEDREG_SFIOCompletedEventArgs, with index 0 cast to FEDREG_KAT1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FEDREG_KAT1
            Get
                Me.RaiseExceptionIfNecessary
                ' If the reply in index 0 is of another type, this CType throws
                ' InvalidCastException.
                Return CType(Me.results(0),FEDREG_KAT1)
            End Get
        End Property
    End Class
    
End Namespace
