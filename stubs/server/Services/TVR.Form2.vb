' TVR: the units (PCOD) of a clinic.
Partial Public Interface ITVR
    <OperationContract(Name:="TVR", Action:="http://tempuri.org/TVR")>
    Function CallTVR(param1 As String) As <Xml.Serialization.XmlElement("TVRResult")> localhost12.TVR_VIAMCOD1
End Interface

Partial Public Class TVR_Service
    Public Function CallTVR(param1 As String) As localhost12.TVR_VIAMCOD1 Implements ITVR.CallTVR
        Return Answer(Of localhost12.TVR_VIAMCOD1)(TVR.TLPU.Rows.Cast(Of DataRow).Where(Function(t) t("MCOD").ToString.Trim = Trim(param1)))
    End Function
End Class
