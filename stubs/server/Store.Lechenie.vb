' The stand-in server's store for LECHENIE and PERSONA_MZSR: the register's patients
' (data/PersonaVkl.xml) and the reference tables SMO and NOZOLOG.
Partial Module Store
    Public PersonaVkl As New localhost17.REG_PERSONA_VKL1
    Public SMO As New localhost10.SMO1
    Public NOZOLOG As New localhost6.NOZOLOG1

    ''' <summary>The patients included in the register (STATUS 40).</summary>
    Public Function Vkluchennye() As IEnumerable(Of localhost17.REG_PERSONA_VKL1.REG_PERSONARow)
        Return PersonaVkl.REG_PERSONA.Cast(Of localhost17.REG_PERSONA_VKL1.REG_PERSONARow)().Where(Function(p) Not p.IsSTATUSNull AndAlso p.STATUS = 40).ToList()
    End Function
End Module
