' MKB.asmx for the prescription control: a diagnosis and its nosology.
Partial Public Interface IMKB
    <OperationContract(Action:="http://tempuri.org/MKB_VIAKODMRD")>
    Function MKB_VIAKODMRD(param1 As String) As <Xml.Serialization.XmlElement("MKB_VIAKODMRD")> localhost4.MKB_VIAKODMKB1
End Interface

Partial Public Class MKB_Service
    ''' <summary>The diagnosis with code param1; an unknown code comes back alone, with no nosology.</summary>
    Public Function MKB_VIAKODMRD(param1 As String) As localhost4.MKB_VIAKODMKB1 Implements IMKB.MKB_VIAKODMRD
        Dim found = SPR_MKB.SPR_MKB.Rows.Cast(Of DataRow).Where(Function(r) r("KOD_MKB").ToString() = param1).ToList()
        If found.Count > 0 Then Return Answer(Of localhost4.MKB_VIAKODMKB1)(found)
        Dim result As New localhost4.MKB_VIAKODMKB1
        result.SPR_MKB.Rows.Add(result.SPR_MKB.NewRow())
        result.SPR_MKB.Rows(0)("KOD_MKB") = param1
        result.AcceptChanges()
        Return result
    End Function
End Class
