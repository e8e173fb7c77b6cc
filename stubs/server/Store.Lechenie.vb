' The stand-in server's store for LECHENIE and PERSONA_MZSR: the reference tables SMO and NOZOLOG;
' their patients are the register's (Store.Persona).
Partial Module Store
    Public SMO As New localhost10.SMO1
    Public NOZOLOG As New localhost6.NOZOLOG1

    ''' <summary>The register's patients included in it (STATUS 40).</summary>
    Public Function Vkluchennye() As IEnumerable(Of localhost7.REGPERSONA1.REG_PERSONARow)
        SyncLock Persona
            Return Persona.REG_PERSONA.Cast(Of localhost7.REGPERSONA1.REG_PERSONARow)().Where(Function(p) Not p.IsSTATUSNull AndAlso p.STATUS = 40).ToList()
        End SyncLock
    End Function
End Module
