' The stand-in server's store for the approval list (List_UTV) the
' specialists who approve, their approvals and withdrawals.
Partial Module Store
    Public Specialisty As New localhost15.UTV1
    Public ListUtv As New localhost15.LIST_UTV1
End Module
