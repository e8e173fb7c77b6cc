' NOZOLOG: the nosologies of the register.
Partial Public Interface INOZOLOG
    <OperationContract(Name:="NOZOLOG", Action:="http://tempuri.org/NOZOLOG")>
    Function CallNOZOLOG() As <Xml.Serialization.XmlElement("NOZOLOGResult")> localhost6.NOZOLOG1
End Interface

Partial Public Class NOZOLOG_Service
    Public Function CallNOZOLOG() As localhost6.NOZOLOG1 Implements INOZOLOG.CallNOZOLOG
        Return Answer(Of localhost6.NOZOLOG1)(NOZOLOG.NOZOLOG.Rows.Cast(Of DataRow))
    End Function
End Class
