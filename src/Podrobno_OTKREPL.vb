''' <summary>
''' "Подробно" of the detached patients' register (reg_otkrepl): patient reg_otkrepl.idp and
''' below, the patient's detachments and attachments.
''' </summary>
Public Class Podrobno_OTKREPL
    Inherits PodrobnoPacienta

    Private Sub Podrobno_OTKREPL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim history = reg_otkrepl.WebServiceOTKREPLEN.OTKREPLEN_GET()
        Pokazat(reg_otkrepl.OTKREPLPERSONA.REG_PERSONA.FindByID(reg_otkrepl.idp), history.OTKREPLEN.Select("ID_PACIENT = " & reg_otkrepl.idp, "ID"))
    End Sub
End Class
