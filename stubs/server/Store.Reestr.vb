' The stand-in server's store for the processed registers of dispensed prescriptions (Reestr,
' ReestrRP_podrobno): the registers, their prescription lines and patients, the control's error
' list, and the pharmacies and drugs the results name.
Partial Module Store
    Public Reestrapt As New localhost18.REESTRAPT1
    Public AptRp As New localhost18.APT_RP1
    Public ErrorRp As New localhost18.ERROR1
    Public Apteka As New localhost20.APTEKA1
    Public SpTov As New localhost19.SP_TOV1
End Module
