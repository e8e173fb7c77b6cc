' LS.asmx: the drug catalogue.
Partial Public Interface ILS
    <OperationContract(Action:="http://tempuri.org/SP_TOV")>
    Function SP_TOV(param1 As String) As <Xml.Serialization.XmlElement("SP_TOVResult")> localhost19.SP_TOV1
End Interface

Partial Public Class LS_Service
    ''' <summary>The drug with code param1; for a code not in the catalogue, a row with the code alone.</summary>
    Public Function SP_TOV(param1 As String) As localhost19.SP_TOV1 Implements ILS.SP_TOV
        Dim found = Store.SP_TOV.SP_TOV.Rows.Cast(Of DataRow).Where(Function(r) r("NOMK_LS").ToString() = param1).ToList()
        If found.Count > 0 Then Return Answer(Of localhost19.SP_TOV1)(found)
        Dim result As New localhost19.SP_TOV1
        result.Tables(0).Rows.Add(result.Tables(0).NewRow())
        result.Tables(0).Rows(0)("NOMK_LS") = Val(param1)
        result.AcceptChanges()
        Return result
    End Function
End Class
