''' <summary>"Подробно" of the MZSR RF register (PERSONA_MZSR): patient PERSONA_MZSR.idp.</summary>
Public Class Podrobno_MZSR
    Inherits PodrobnoPacienta

    Private Sub Podrobno_MZSR_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Pokazat(PERSONA_MZSR.DOP_Persona.REG_PERSONA.FindByID(PERSONA_MZSR.idp))
    End Sub
End Class
