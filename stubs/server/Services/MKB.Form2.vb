' MKB: the diagnosis codes (SPR_MKB), by code and by nosology.
Partial Public Interface IMKB
    <OperationContract(Action:="http://tempuri.org/MKB_VIAKODMRD")>
    Function MKB_VIAKODMRD(param1 As String) As <Xml.Serialization.XmlElement("MKB_VIAKODMRD")> localhost4.MKB_VIAKODMKB1
    <OperationContract(Action:="http://tempuri.org/MKB_VIANOZOLOG")>
    Function MKB_VIANOZOLOG(param1 As String) As <Xml.Serialization.XmlElement("MKB_VIANOZOLOG")> localhost4.MKB_VIANOZOLOG1
End Interface

Partial Public Class MKB_Service
    ''' <summary>The code's row (none for an unknown code).</summary>
    Public Function MKB_VIAKODMRD(param1 As String) As localhost4.MKB_VIAKODMKB1 Implements IMKB.MKB_VIAKODMRD
        Return Answer(Of localhost4.MKB_VIAKODMKB1)(MKB.SPR_MKB.Rows.Cast(Of DataRow).Where(Function(m) m("KOD_MKB").ToString.Trim = Trim(param1)))
    End Function

    ''' <summary>The codes of one nosology.</summary>
    Public Function MKB_VIANOZOLOG(param1 As String) As localhost4.MKB_VIANOZOLOG1 Implements IMKB.MKB_VIANOZOLOG
        Return Answer(Of localhost4.MKB_VIANOZOLOG1)(MKB.SPR_MKB.Rows.Cast(Of DataRow).Where(Function(m) m("KOD_NOZOLOG").ToString.Trim = Trim(param1)))
    End Function
End Class
