' The history of detachments and attachments (reg_otkrepl; its patients are the register's,
' Store.Persona), and the statuses.
Partial Module Store
    Public Otkreplen As New localhost13.OTKREPLEN1
    Public Status As New localhost11.STATUS1
End Module
