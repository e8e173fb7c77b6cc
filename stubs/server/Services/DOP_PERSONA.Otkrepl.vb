' DOP_PERSONA service of the stand-in server: the register's detached patients (reg_otkrepl).
Partial Public Interface IDOP_PERSONA
    ''' <summary>The detached patients (STATUS 60), by ID.</summary>
    <OperationContract(Action:="http://tempuri.org/REG_PERSONA_OTKREPL_GET")>
    Function REG_PERSONA_OTKREPL_GET() As <Xml.Serialization.XmlElement("REG_PERSONA_OTKREPL_GETResult")> localhost17.REG_PERSONA_OTKREPL1

    ''' <summary>
    ''' Saves the changed rows by ID and the added rows under a new ID into the register; answers
    ''' with the register's patients.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/REG_PERSONA_OTKREPL_PUT")>
    Function REG_PERSONA_OTKREPL_PUT(param1 As Sent(Of localhost17.REG_PERSONA_OTKREPL1)) As <Xml.Serialization.XmlElement("REG_PERSONA_OTKREPL_PUTResult")> localhost17.REG_PERSONA_OTKREPL1
End Interface

Partial Public Class DOP_PERSONA_Service
    Public Function REG_PERSONA_OTKREPL_GET() As localhost17.REG_PERSONA_OTKREPL1 Implements IDOP_PERSONA.REG_PERSONA_OTKREPL_GET
        SyncLock Persona
            Return Answer(Of localhost17.REG_PERSONA_OTKREPL1)(Persona.REG_PERSONA.Select("STATUS = 60", "ID"))
        End SyncLock
    End Function

    Public Function REG_PERSONA_OTKREPL_PUT(param1 As Sent(Of localhost17.REG_PERSONA_OTKREPL1)) As localhost17.REG_PERSONA_OTKREPL1 Implements IDOP_PERSONA.REG_PERSONA_OTKREPL_PUT
        Sokhranit(Persona.REG_PERSONA, param1.Data.REG_PERSONA, True)
        SyncLock Persona
            Return Answer(Of localhost17.REG_PERSONA_OTKREPL1)(Persona.REG_PERSONA.Select("", "ID"))
        End SyncLock
    End Function
End Class
