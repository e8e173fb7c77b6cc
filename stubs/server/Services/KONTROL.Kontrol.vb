' KONTROL.asmx for the prescription control: the control organisation, and the approval, which
' stores the register's rows and its REESTRAPT row with the IDs the client gave.
Partial Public Interface IKONTROL
    <OperationContract(Action:="http://tempuri.org/KONTROL_ORG")>
    Function KONTROL_ORG(param1 As String) As <Xml.Serialization.XmlElement("KONTROL_ORGResult")> localhost18.KONTROL_ORG1
    <OperationContract(Action:="http://tempuri.org/APT_RP_PUT")>
    Function APT_RP_PUT(param1 As Sent(Of localhost18.APT_RP1)) As <Xml.Serialization.XmlElement("APT_RP_PUTResult")> localhost18.APT_RP1
    <OperationContract(Action:="http://tempuri.org/REESTRAPT_PUT")>
    Function REESTRAPT_PUT(param1 As Sent(Of localhost18.REESTRAPT1)) As <Xml.Serialization.XmlElement("REESTRAPT_PUTResult")> localhost18.REESTRAPT1
End Interface

Partial Public Class KONTROL_Service
    ''' <summary>The control organisation (one row; the client sends "0").</summary>
    Public Function KONTROL_ORG(param1 As String) As localhost18.KONTROL_ORG1 Implements IKONTROL.KONTROL_ORG
        Return Answer(Of localhost18.KONTROL_ORG1)(Store.KONTROL_ORG.KONTROL_ORG.Rows.Cast(Of DataRow))
    End Function

    ''' <summary>The register's prescriptions and patients, stored by ID; returns them as stored.</summary>
    Public Function APT_RP_PUT(param1 As Sent(Of localhost18.APT_RP1)) As localhost18.APT_RP1 Implements IKONTROL.APT_RP_PUT
        Dim rows = Sokhranit(AptRp.APT_RP_L, param1.Data.APT_RP_L, False)
        rows.AddRange(Sokhranit(AptRp.APT_RP_P, param1.Data.APT_RP_P, False))
        Return Answer(Of localhost18.APT_RP1)(rows)
    End Function

    ''' <summary>The register's row (UTV when approved), stored by ID; returns it as stored.</summary>
    Public Function REESTRAPT_PUT(param1 As Sent(Of localhost18.REESTRAPT1)) As localhost18.REESTRAPT1 Implements IKONTROL.REESTRAPT_PUT
        Return Answer(Of localhost18.REESTRAPT1)(Sokhranit(Reestrapt.REESTRAPT, param1.Data.REESTRAPT, False))
    End Function
End Class
