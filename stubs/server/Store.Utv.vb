' The stand-in server's store for the approval list (List_UTV) and the register's patients:
' the specialists who approve, their approvals and withdrawals, and the patients.
Partial Module Store
    Public Specialisty As New localhost15.UTV1
    Public ListUtv As New localhost15.LIST_UTV1
    Public Persona As New localhost7.REGPERSONA1
End Module

' The detached patients (reg_otkrepl), the history of detachments and attachments, the statuses
' and the clinics' units.
Partial Module Store
    Public Otkrepl As New localhost17.REG_PERSONA_OTKREPL1
    Public Otkreplen As New localhost13.OTKREPLEN1
    Public Status As New localhost11.STATUS1
    Public Tvr As New localhost12.TVR_VIAMCOD1
End Module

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
