' Store of the prescription control (Kontrol): the control organisation. Its registers, rows,
' errors, pharmacies and drugs are Store.Reestr's.
Partial Module Store
    Public KONTROL_ORG As New localhost18.KONTROL_ORG1
End Module
