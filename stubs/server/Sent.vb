' How the stand-in server receives a DataSet the client sends as a parameter (REGPERSONA_UP,
' APT_RP_PUT, ...): declare the parameter as Sent(Of T) and read param1.Data.
''' <summary>
''' A DataSet the client sends as a parameter (schema and diffgram, row states kept). SoapCore gives
''' Nothing for a parameter typed as the DataSet itself; this wrapper lets the DataSet read its element.
''' </summary>
Public Class Sent(Of T As {DataSet, New})
    Implements Xml.Serialization.IXmlSerializable
    Public ReadOnly Data As New T

    Public Function GetSchema() As Xml.Schema.XmlSchema Implements Xml.Serialization.IXmlSerializable.GetSchema
        Return Nothing
    End Function

    Public Sub ReadXml(reader As Xml.XmlReader) Implements Xml.Serialization.IXmlSerializable.ReadXml
        CType(Data, Xml.Serialization.IXmlSerializable).ReadXml(reader)
    End Sub

    Public Sub WriteXml(writer As Xml.XmlWriter) Implements Xml.Serialization.IXmlSerializable.WriteXml
        CType(Data, Xml.Serialization.IXmlSerializable).WriteXml(writer)
    End Sub
End Class
