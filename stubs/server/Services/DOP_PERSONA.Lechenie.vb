' DOP_PERSONA: the patients included in the register (STATUS 40), all or of one MO or clinic.
Partial Public Interface IDOP_PERSONA
    <OperationContract(Action:="http://tempuri.org/REG_PERSONA_VKL")>
    Function REG_PERSONA_VKL() As <Xml.Serialization.XmlElement("REG_PERSONA_VKLResult")> localhost17.REG_PERSONA_VKL1
    <OperationContract(Action:="http://tempuri.org/REG_PERSONA_VKL_MO")>
    Function REG_PERSONA_VKL_MO(param1 As String) As <Xml.Serialization.XmlElement("REG_PERSONA_VKL_MOResult")> localhost17.REG_PERSONA_VKL_MO1
    <OperationContract(Action:="http://tempuri.org/REG_PERSONA_VKL_MCOD")>
    Function REG_PERSONA_VKL_MCOD(param1 As String) As <Xml.Serialization.XmlElement("REG_PERSONA_VKL_MCODResult")> localhost17.REG_PERSONA1
End Interface

Partial Public Class DOP_PERSONA_Service
    Public Function REG_PERSONA_VKL() As localhost17.REG_PERSONA_VKL1 Implements IDOP_PERSONA.REG_PERSONA_VKL
        Return Answer(Of localhost17.REG_PERSONA_VKL1)(Vkluchennye())
    End Function

    Public Function REG_PERSONA_VKL_MO(param1 As String) As localhost17.REG_PERSONA_VKL_MO1 Implements IDOP_PERSONA.REG_PERSONA_VKL_MO
        Return Answer(Of localhost17.REG_PERSONA_VKL_MO1)(Vkluchennye().Where(Function(p) Trim(p("MO").ToString) = Trim(param1)))
    End Function

    Public Function REG_PERSONA_VKL_MCOD(param1 As String) As localhost17.REG_PERSONA1 Implements IDOP_PERSONA.REG_PERSONA_VKL_MCOD
        Return Answer(Of localhost17.REG_PERSONA1)(Vkluchennye().Where(Function(p) Trim(p("MCOD").ToString) = Trim(param1)))
    End Function
End Class
