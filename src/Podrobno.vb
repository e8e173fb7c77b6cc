''' <summary>
''' "Подробно" of the working register: the fields of patient Form2.idp from Form2.Persona and the
''' patient's change history (REG_PERSONA_IZM).
''' </summary>
Public Class Podrobno
    Inherits PodrobnoPacienta

    Private Sub Podrobno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim row As localhost7.REGPERSONA1.REG_PERSONARow = Form2.Persona.REG_PERSONA.FindByID(Form2.idp)
        Dim history As DataRow() = row.GetREG_PERSONA_IZMRows()
        Pokazat(row, If(history.Length > 0, history, Nothing))
    End Sub
End Class
