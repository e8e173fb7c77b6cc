' UTV service of the stand-in server: the approval list (List_UTV).
Partial Public Interface IUTV
    ''' <summary>Every approval and withdrawal with its specialist and its patient, by ID.</summary>
    <OperationContract(Action:="http://tempuri.org/LISTUTV_COMPLEX")>
    Function LISTUTV_COMPLEX() As <Xml.Serialization.XmlElement("LISTUTV_COMPLEXResult")> localhost15.LIST_UTVCOMPLEX1
End Interface

Partial Public Class UTV_Service
    Public Function LISTUTV_COMPLEX() As localhost15.LIST_UTVCOMPLEX1 Implements IUTV.LISTUTV_COMPLEX
        Dim result As New localhost15.LIST_UTVCOMPLEX1
        SyncLock ListUtv
            For Each utv As DataRow In ListUtv.LIST_UTV.Select("", "ID")
                Dim row = result.LIST_UTV.NewRow()
                row("ID") = utv("ID")
                row("DATE") = utv("DATE")
                row("AKT") = utv("AKT")
                row("STATUS") = utv("STATUS_H")
                row("DATE_STATUS") = utv("DATE_STATUS_H")
                Dim spec = Specialisty.UTV.Select("ID = " & CInt(utv("ID_SPEC")))
                If spec.Length > 0 Then
                    For Each name In {"DOLGN", "FAM", "IM", "OT"}
                        row(name) = spec(0)(name)
                    Next
                End If
                Dim pacient = Persona.REG_PERSONA.Select("ID = " & CLng(utv("ID_PACIENT")))
                If pacient.Length > 0 Then
                    row("SS") = pacient(0)("SS")
                    row("FAMP") = pacient(0)("FAM")
                    row("IMP") = pacient(0)("IM")
                    row("OTP") = pacient(0)("OT")
                End If
                result.LIST_UTV.Rows.Add(row)
            Next
        End SyncLock
        result.AcceptChanges()
        Return result
    End Function
End Class
