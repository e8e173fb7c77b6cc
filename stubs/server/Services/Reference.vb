' Reference services of the stand-in server: DOPUSK (sign-in), MO, LPU, RF, DOC.
Partial Public Interface IDOPUSK
    ''' <summary>The user with this login and password whose DATE_B..DATE_E holds the date; else none.</summary>
    <OperationContract(Action:="http://tempuri.org/Dopusk")>
    Function Dopusk(param1 As String, param2 As String, param3 As Date) As <Xml.Serialization.XmlElement("DopuskResult")> localhost1.DOPUSK1
End Interface

Partial Public Class DOPUSK_Service
    Public Function Dopusk(param1 As String, param2 As String, param3 As Date) As localhost1.DOPUSK1 Implements IDOPUSK.Dopusk
        Return Answer(Of localhost1.DOPUSK1)(Users.DOPUSK.Cast(Of localhost1.DOPUSK1.DOPUSKRow)().Where(Function(u) u.NIC = param1 AndAlso u.PAROL = param2 AndAlso u.DATE_B <= param3.Date AndAlso param3.Date <= u.DATE_E))
    End Function
End Class

Partial Public Interface IMO
    <OperationContract(Name:="MO", Action:="http://tempuri.org/MO")>
    Function CallMO() As <Xml.Serialization.XmlElement("MOResult")> localhost5.MO1
    <OperationContract(Action:="http://tempuri.org/MO_VIAKODMO")>
    Function MO_VIAKODMO(param1 As String) As <Xml.Serialization.XmlElement("MO_VIAKODMOResult")> localhost5.MO_VIAKODMO1
End Interface

Partial Public Class MO_Service
    Public Function CallMO() As localhost5.MO1 Implements IMO.CallMO
        Return Answer(Of localhost5.MO1)(MO.MO.Rows.Cast(Of DataRow))
    End Function

    Public Function MO_VIAKODMO(param1 As String) As localhost5.MO_VIAKODMO1 Implements IMO.MO_VIAKODMO
        Return Answer(Of localhost5.MO_VIAKODMO1)(MO.MO.Cast(Of localhost5.MO1.MORow)().Where(Function(m) m.MO.ToString = param1))
    End Function
End Class

Partial Public Interface ILPU
    <OperationContract(Action:="http://tempuri.org/TLPU")>
    Function TLPU() As <Xml.Serialization.XmlElement("TLPUResult")> localhost3.TLPU1
End Interface

Partial Public Class LPU_Service
    Public Function TLPU() As localhost3.TLPU1 Implements ILPU.TLPU
        Return Answer(Of localhost3.TLPU1)(LPU.TLPU.Rows.Cast(Of DataRow))
    End Function
End Class

Partial Public Interface IRF
    <OperationContract(Name:="RF", Action:="http://tempuri.org/RF")>
    Function CallRF() As <Xml.Serialization.XmlElement("RFResult")> localhost8.RF1
End Interface

Partial Public Class RF_Service
    Public Function CallRF() As localhost8.RF1 Implements IRF.CallRF
        Return Answer(Of localhost8.RF1)(RF.RF.Rows.Cast(Of DataRow))
    End Function
End Class

Partial Public Interface IDOC
    <OperationContract(Name:="DOC", Action:="http://tempuri.org/DOC")>
    Function CallDOC() As <Xml.Serialization.XmlElement("DOCResult")> localhost.DOC1
End Interface

Partial Public Class DOC_Service
    Public Function CallDOC() As localhost.DOC1 Implements IDOC.CallDOC
        Return Answer(Of localhost.DOC1)(DOC.DOC.Rows.Cast(Of DataRow))
    End Function
End Class
