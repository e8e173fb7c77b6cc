' MKB: the diagnosis with the code param1 (KOD_NOZOLOG empty when it is in no nosology).
Partial Public Interface IMKB
    <OperationContract(Action:="http://tempuri.org/MKB_VIAKODMRD")>
    Function MKB_VIAKODMRD(param1 As String) As <Xml.Serialization.XmlElement("MKB_VIAKODMRD")> localhost4.MKB_VIAKODMKB1
End Interface

Partial Public Class MKB_Service
    Public Function MKB_VIAKODMRD(param1 As String) As localhost4.MKB_VIAKODMKB1 Implements IMKB.MKB_VIAKODMRD
        Return Answer(Of localhost4.MKB_VIAKODMKB1)(Mkb.SPR_MKB.Rows.Cast(Of DataRow).Where(Function(r) Trim(r("KOD_MKB").ToString) = param1))
    End Function
End Class
