' SMO: the insurers.
Partial Public Interface ISMO
    <OperationContract(Name:="SMO", Action:="http://tempuri.org/SMO")>
    Function CallSMO() As <Xml.Serialization.XmlElement("SMOResult")> localhost10.SMO1
End Interface

Partial Public Class SMO_Service
    Public Function CallSMO() As localhost10.SMO1 Implements ISMO.CallSMO
        Return Answer(Of localhost10.SMO1)(SMO.SMO.Rows.Cast(Of DataRow))
    End Function
End Class
