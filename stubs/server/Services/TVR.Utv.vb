' TVR service of the stand-in server: the units of a clinic.
Partial Public Interface ITVR
    ''' <summary>The units of the clinic param1 (MCOD).</summary>
    <OperationContract(Name:="TVR", Action:="http://tempuri.org/TVR")>
    Function CallTVR(param1 As String) As <Xml.Serialization.XmlElement("TVRResult")> localhost12.TVR_VIAMCOD1
End Interface

Partial Public Class TVR_Service
    Public Function CallTVR(param1 As String) As localhost12.TVR_VIAMCOD1 Implements ITVR.CallTVR
        Return Answer(Of localhost12.TVR_VIAMCOD1)(Tvr.TLPU.Rows.Cast(Of DataRow).Where(Function(r) r("MCOD").ToString.Trim = param1))
    End Function
End Class
