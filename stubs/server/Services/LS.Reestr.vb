' LS: the drug with the code NOMK_LS = param1.
Partial Public Interface ILS
    <OperationContract(Action:="http://tempuri.org/SP_TOV")>
    Function SP_TOV(param1 As String) As <Xml.Serialization.XmlElement("SP_TOVResult")> localhost19.SP_TOV1
End Interface

Partial Public Class LS_Service
    Public Function SP_TOV(param1 As String) As localhost19.SP_TOV1 Implements ILS.SP_TOV
        Return Answer(Of localhost19.SP_TOV1)(SpTov.Tables(0).Rows.Cast(Of DataRow).Where(Function(r) r("NOMK_LS").ToString = param1))
    End Function
End Class
