' PERSONA: the working register's patients (Form2), and the FIO+SNILS lookup of Kontrol.
Partial Public Interface IPERSONA
    <OperationContract(Action:="http://tempuri.org/REGPERSONA_GET")>
    Function REGPERSONA_GET() As <Xml.Serialization.XmlElement("REGPERSONA_GETResult")> localhost7.REGPERSONA1
    <OperationContract(Action:="http://tempuri.org/REGPERSONA_MO")>
    Function REGPERSONA_MO(param1 As String) As <Xml.Serialization.XmlElement("REGPERSONA_MOResult")> localhost7.REGPERSONA_MO1
    <OperationContract(Action:="http://tempuri.org/REGPERSONA_MCOD")>
    Function REGPERSONA_MCOD(param1 As String) As <Xml.Serialization.XmlElement("REGPERSONA_MCODResult")> localhost7.REGPERSONA_MCOD1
    <OperationContract(Action:="http://tempuri.org/REGPERSONA_UP")>
    Function REGPERSONA_UP(param1 As Sent(Of localhost7.REGPERSONA1)) As <Xml.Serialization.XmlElement("REGPERSONA_UPResult")> localhost7.REGPERSONA1
    <OperationContract(Action:="http://tempuri.org/REGPERS_FIOSS")>
    Function REGPERS_FIOSS(param1 As String, param2 As String, param3 As String, param4 As String) As <Xml.Serialization.XmlElement("REGPERS_FIOSSResult")> localhost7.REGPERS_FIOSS1
End Interface

Partial Public Class PERSONA_Service
    ''' <summary>The whole register.</summary>
    Public Function REGPERSONA_GET() As localhost7.REGPERSONA1 Implements IPERSONA.REGPERSONA_GET
        Return Answer(Of localhost7.REGPERSONA1)(Pacienty(Function(p) True))
    End Function

    ''' <summary>The patients of one MO.</summary>
    Public Function REGPERSONA_MO(param1 As String) As localhost7.REGPERSONA_MO1 Implements IPERSONA.REGPERSONA_MO
        Return Answer(Of localhost7.REGPERSONA_MO1)(Pacienty(Function(p) Not p.IsMONull AndAlso p.MO.Trim = Trim(param1)))
    End Function

    ''' <summary>The patients of one clinic.</summary>
    Public Function REGPERSONA_MCOD(param1 As String) As localhost7.REGPERSONA_MCOD1 Implements IPERSONA.REGPERSONA_MCOD
        Return Answer(Of localhost7.REGPERSONA_MCOD1)(Pacienty(Function(p) Not p.IsMCODNull AndAlso p.MCOD.Trim = Trim(param1)))
    End Function

    ''' <summary>
    ''' Applies the sent REG_PERSONA rows by ID: added ones get a new ID, changed ones replace the
    ''' stored values, deleted ones are removed. Answers the stored versions of the added and
    ''' changed rows.
    ''' </summary>
    Public Function REGPERSONA_UP(param1 As Sent(Of localhost7.REGPERSONA1)) As localhost7.REGPERSONA1 Implements IPERSONA.REGPERSONA_UP
        Return Answer(Of localhost7.REGPERSONA1)(Sokhranit(Persona.REG_PERSONA, param1.Data.REG_PERSONA, True))
    End Function

    ''' <summary>The patients whose surname, name, patronymic and SNILS are these.</summary>
    Public Function REGPERS_FIOSS(param1 As String, param2 As String, param3 As String, param4 As String) As localhost7.REGPERS_FIOSS1 Implements IPERSONA.REGPERS_FIOSS
        Return Answer(Of localhost7.REGPERS_FIOSS1)(Pacienty(Function(p) p("FAM").ToString.Trim = Trim(param1) AndAlso p("IM").ToString.Trim = Trim(param2) AndAlso p("OT").ToString.Trim = Trim(param3) AndAlso p("SS").ToString.Trim = Trim(param4)).Where(Function(r) r.Table.TableName = "REG_PERSONA"))
    End Function
End Class
