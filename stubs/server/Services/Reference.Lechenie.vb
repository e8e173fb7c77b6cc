' Reference services LECHENIE and PERSONA_MZSR call: SMO, NOZOLOG, STATUS, TVR (a clinic's units by MCOD).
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

Partial Public Interface ISTATUS
    <OperationContract(Name:="STATUS", Action:="http://tempuri.org/STATUS")>
    Function CallSTATUS() As <Xml.Serialization.XmlElement("STATUSResult")> localhost11.STATUS1
End Interface

Partial Public Class STATUS_Service
    Public Function CallSTATUS() As localhost11.STATUS1 Implements ISTATUS.CallSTATUS
        Return Answer(Of localhost11.STATUS1)(STATUS.STATUS.Rows.Cast(Of DataRow))
    End Function
End Class

Partial Public Interface ITVR
    <OperationContract(Name:="TVR", Action:="http://tempuri.org/TVR")>
    Function CallTVR(param1 As String) As <Xml.Serialization.XmlElement("TVRResult")> localhost12.TVR_VIAMCOD1
End Interface

Partial Public Class TVR_Service
    Public Function CallTVR(param1 As String) As localhost12.TVR_VIAMCOD1 Implements ITVR.CallTVR
        Return Answer(Of localhost12.TVR_VIAMCOD1)(TVR.TLPU.Rows.Cast(Of DataRow).Where(Function(t) Trim(t("MCOD").ToString) = Trim(param1)))
    End Function
End Class
