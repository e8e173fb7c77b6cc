' Store of the working register (Form2): the patients with their change history, and the reference
' data its referral and checks read (MKB codes per nosology, clinic units, rights).
Partial Module Store
    ''' <summary>The register: REG_PERSONA (every patient, any status) and REG_PERSONA_IZM (history).</summary>
    Public Persona As New localhost7.REGPERSONA1
    Public MKB As New localhost4.MKB_VIANOZOLOG1
    Public TVR As New localhost12.TVR_VIAMCOD1
    ''' <summary>Who may do what: a row (KAT, STATUS, D) with REZ 1 allows action D in that status.</summary>
    Public D_RIGHT As New localhost14.D_RIGHT1

    ''' <summary>The patients (with their history) for which keep is true.</summary>
    Public Function Pacienty(keep As Func(Of localhost7.REGPERSONA1.REG_PERSONARow, Boolean)) As List(Of DataRow)
        Dim rows As New List(Of DataRow)
        SyncLock Persona
            For Each p In Persona.REG_PERSONA.Rows.Cast(Of localhost7.REGPERSONA1.REG_PERSONARow)().Where(keep)
                rows.Add(p)
                rows.AddRange(p.GetREG_PERSONA_IZMRows())
            Next
        End SyncLock
        Return rows
    End Function
End Module
