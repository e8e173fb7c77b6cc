' APTEKA: all pharmacies.
Partial Public Interface IAPTEKA
    <OperationContract(Name:="APTEKA", Action:="http://tempuri.org/APTEKA")>
    Function CallAPTEKA() As <Xml.Serialization.XmlElement("APTEKAResult")> localhost20.APTEKA1
End Interface

Partial Public Class APTEKA_Service
    Public Function CallAPTEKA() As localhost20.APTEKA1 Implements IAPTEKA.CallAPTEKA
        Return Answer(Of localhost20.APTEKA1)(Apteka.TAPT.Rows.Cast(Of DataRow))
    End Function
End Class
