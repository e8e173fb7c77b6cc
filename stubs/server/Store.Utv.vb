' The stand-in server's store for the approval list (List_UTV) the
' specialists who approve, their approvals and withdrawals.
Partial Module Store
    Public Specialisty As New localhost15.UTV1
    Public ListUtv As New localhost15.LIST_UTV1
End Module

' The history of detachments and attachments (reg_otkrepl; its patients are the register's,
' Store.Persona), and the statuses.
Partial Module Store
    Public Otkreplen As New localhost13.OTKREPLEN1
    Public Status As New localhost11.STATUS1
End Module
