' KONTROL.asmx: the control organisation, the catalogue of control errors, the stored pharmacy
' registers and their rows; the PUT calls store what the client approved, with the client's IDs.
Partial Public Interface IKONTROL
    <OperationContract(Action:="http://tempuri.org/KONTROL_ORG")>
    Function KONTROL_ORG(param1 As String) As <Xml.Serialization.XmlElement("KONTROL_ORGResult")> localhost18.KONTROL_ORG1
    <OperationContract(Action:="http://tempuri.org/ERROR_RP_GET")>
    Function ERROR_RP_GET() As <Xml.Serialization.XmlElement("ERROR_RP_GETResult")> localhost18.ERROR1
    <OperationContract(Action:="http://tempuri.org/REESTRAPT_GET")>
    Function REESTRAPT_GET() As <Xml.Serialization.XmlElement("REESTRAPT_GETResult")> localhost18.REESTRAPT1
    <OperationContract(Action:="http://tempuri.org/APT_RP_GET")>
    Function APT_RP_GET(param1 As String) As <Xml.Serialization.XmlElement("APT_RP_GETResult")> localhost18.APT_RP1
    <OperationContract(Action:="http://tempuri.org/APT_RP_PUT")>
    Function APT_RP_PUT(param1 As localhost18.APT_RP1) As <Xml.Serialization.XmlElement("APT_RP_PUTResult")> localhost18.APT_RP1
    <OperationContract(Action:="http://tempuri.org/REESTRAPT_PUT")>
    Function REESTRAPT_PUT(param1 As localhost18.REESTRAPT1) As <Xml.Serialization.XmlElement("REESTRAPT_PUTResult")> localhost18.REESTRAPT1
End Interface

Partial Public Class KONTROL_Service
    ''' <summary>The control organisation (one row; the client sends "0").</summary>
    Public Function KONTROL_ORG(param1 As String) As localhost18.KONTROL_ORG1 Implements IKONTROL.KONTROL_ORG
        Return Answer(Of localhost18.KONTROL_ORG1)(Store.KONTROL_ORG.KONTROL_ORG.Rows.Cast(Of DataRow))
    End Function

    ''' <summary>The error catalogue in code order, so that row k holds code k+1.</summary>
    Public Function ERROR_RP_GET() As localhost18.ERROR1 Implements IKONTROL.ERROR_RP_GET
        Return Answer(Of localhost18.ERROR1)(ERROR_RP.Tables(0).Rows.Cast(Of DataRow).OrderBy(Function(r) r("ERROR")))
    End Function

    ''' <summary>All stored registers in ID order (the client numbers the next one after the last).</summary>
    Public Function REESTRAPT_GET() As localhost18.REESTRAPT1 Implements IKONTROL.REESTRAPT_GET
        SyncLock REESTRAPT
            Return Answer(Of localhost18.REESTRAPT1)(REESTRAPT.REESTRAPT.Rows.Cast(Of DataRow).OrderBy(Function(r) r("ID")).ToList())
        End SyncLock
    End Function

    ''' <summary>The prescriptions and patients of register param1, in ID order.</summary>
    Public Function APT_RP_GET(param1 As String) As localhost18.APT_RP1 Implements IKONTROL.APT_RP_GET
        SyncLock APT_RP
            Return Answer(Of localhost18.APT_RP1)(APT_RP.APT_RP_L.Rows.Cast(Of DataRow).Concat(APT_RP.APT_RP_P.Rows.Cast(Of DataRow)) _
                .Where(Function(r) r("ID_REESTR").ToString() = param1).OrderBy(Function(r) r("ID")).ToList())
        End SyncLock
    End Function

    Public Function APT_RP_PUT(param1 As localhost18.APT_RP1) As localhost18.APT_RP1 Implements IKONTROL.APT_RP_PUT
        Return Answer(Of localhost18.APT_RP1)(Upsert(APT_RP, param1))
    End Function

    Public Function REESTRAPT_PUT(param1 As localhost18.REESTRAPT1) As localhost18.REESTRAPT1 Implements IKONTROL.REESTRAPT_PUT
        Return Answer(Of localhost18.REESTRAPT1)(Upsert(REESTRAPT, param1))
    End Function
End Class
