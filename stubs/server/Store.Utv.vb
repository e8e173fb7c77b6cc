' The stand-in server's store for the approval list (List_UTV) and the register's patients:
' the specialists who approve, their approvals and withdrawals, and the patients.
Partial Module Store
    Public Specialisty As New localhost15.UTV1
    Public ListUtv As New localhost15.LIST_UTV1
    Public Persona As New localhost7.REGPERSONA1
End Module
