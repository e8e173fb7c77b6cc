' Reference services LECHENIE and PERSONA_MZSR call: SMO, NOZOLOG.
Partial Public Interface ISMO
    <OperationContract(Name:="SMO", Action:="http://tempuri.org/SMO")>
    Function CallSMO() As <Xml.Serialization.XmlElement("SMOResult")> localhost10.SMO1
End Interface

Partial Public Class SMO_Service
    Public Function CallSMO() As localhost10.SMO1 Implements ISMO.CallSMO
        Return Answer(Of localhost10.SMO1)(SMO.SMO.Rows.Cast(Of DataRow))
    End Function
End Class

Partial Public Interface INOZOLOG
    <OperationContract(Name:="NOZOLOG", Action:="http://tempuri.org/NOZOLOG")>
    Function CallNOZOLOG() As <Xml.Serialization.XmlElement("NOZOLOGResult")> localhost6.NOZOLOG1
End Interface

Partial Public Class NOZOLOG_Service
    Public Function CallNOZOLOG() As localhost6.NOZOLOG1 Implements INOZOLOG.CallNOZOLOG
        Return Answer(Of localhost6.NOZOLOG1)(NOZOLOG.NOZOLOG.Rows.Cast(Of DataRow))
    End Function
End Class
