' PERSONA service of the stand-in server: the register's patients, as reg_otkrepl's attach dialog
' reads them.
Partial Public Interface IPERSONA
    ''' <summary>Every patient of the register, by ID.</summary>
    <OperationContract(Action:="http://tempuri.org/REGPERSONA_GET")>
    Function REGPERSONA_GET() As <Xml.Serialization.XmlElement("REGPERSONA_GETResult")> localhost7.REGPERSONA1
End Interface

Partial Public Class PERSONA_Service
    Public Function REGPERSONA_GET() As localhost7.REGPERSONA1 Implements IPERSONA.REGPERSONA_GET
        SyncLock Persona
            Return Answer(Of localhost7.REGPERSONA1)(Persona.REG_PERSONA.Select("", "ID"))
        End SyncLock
    End Function
End Class
