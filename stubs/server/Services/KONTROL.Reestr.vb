' KONTROL: the stored registers of dispensed prescriptions, the lines and patients of one
' register, and the list of the control's errors.
Partial Public Interface IKONTROL
    ''' <summary>All stored registers, by ID.</summary>
    <OperationContract(Action:="http://tempuri.org/REESTRAPT_GET")>
    Function REESTRAPT_GET() As <Xml.Serialization.XmlElement("REESTRAPT_GETResult")> localhost18.REESTRAPT1
    ''' <summary>The prescription lines and patients of the register with ID param1, by ID.</summary>
    <OperationContract(Action:="http://tempuri.org/APT_RP_GET")>
    Function APT_RP_GET(param1 As String) As <Xml.Serialization.XmlElement("APT_RP_GETResult")> localhost18.APT_RP1
    ''' <summary>The control's errors, by code.</summary>
    <OperationContract(Action:="http://tempuri.org/ERROR_RP_GET")>
    Function ERROR_RP_GET() As <Xml.Serialization.XmlElement("ERROR_RP_GETResult")> localhost18.ERROR1
End Interface

Partial Public Class KONTROL_Service
    Public Function REESTRAPT_GET() As localhost18.REESTRAPT1 Implements IKONTROL.REESTRAPT_GET
        Return Answer(Of localhost18.REESTRAPT1)(Reestrapt.REESTRAPT.Rows.Cast(Of DataRow).OrderBy(Function(r) r("ID")))
    End Function

    Public Function APT_RP_GET(param1 As String) As localhost18.APT_RP1 Implements IKONTROL.APT_RP_GET
        Dim l = AptRp.APT_RP_L.Rows.Cast(Of DataRow).Where(Function(r) r("ID_REESTR").ToString = param1).OrderBy(Function(r) r("ID"))
        Dim p = AptRp.APT_RP_P.Rows.Cast(Of DataRow).Where(Function(r) r("ID_REESTR").ToString = param1).OrderBy(Function(r) r("ID"))
        Return Answer(Of localhost18.APT_RP1)(l.Concat(p))
    End Function

    Public Function ERROR_RP_GET() As localhost18.ERROR1 Implements IKONTROL.ERROR_RP_GET
        Return Answer(Of localhost18.ERROR1)(ErrorRp.Tables(0).Rows.Cast(Of DataRow).OrderBy(Function(r) r("ERROR")))
    End Function
End Class
