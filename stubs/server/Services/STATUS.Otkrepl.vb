' STATUS service of the stand-in server: the patients' statuses.
Partial Public Interface ISTATUS
    <OperationContract(Name:="STATUS", Action:="http://tempuri.org/STATUS")>
    Function CallSTATUS() As <Xml.Serialization.XmlElement("STATUSResult")> localhost11.STATUS1
End Interface

Partial Public Class STATUS_Service
    Public Function CallSTATUS() As localhost11.STATUS1 Implements ISTATUS.CallSTATUS
        Return Answer(Of localhost11.STATUS1)(Status.STATUS.Rows.Cast(Of DataRow))
    End Function
End Class
