''' <summary>
''' "План лечения" of LECHENIE: for patient LECHENIE.idp (its REG_PERSONA row in
''' LECHENIE.DOP_Persona) the name, the nosology (its name from LECHENIE.NOZOLOG), the ICD-10
''' diagnosis, the treatment standard and the treatment plan.
''' </summary>
Public Class Plan
    Inherits PodrobnoPacienta

    Private Sub Plan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "План лечения"
        Dim plan As New DataTable
        For Each nazv In {"Пациент", "Дата рождения", "Нозология", "Диагноз (МКБ-10)", "Стандарт", "План лечения"}
            plan.Columns.Add(nazv)
        Next
        Dim row As DataRow = Nothing
        Dim p = LECHENIE.DOP_Persona.REG_PERSONA.FindByID(LECHENIE.idp)
        If p IsNot Nothing Then
            Dim nozolog = Convert.ToString(p("KOD_NOZOLOG"))
            For Each n As localhost6.NOZOLOG1.NOZOLOGRow In LECHENIE.NOZOLOG.NOZOLOG.Rows
                If Trim(Convert.ToString(n("KOD_NOZOLOG"))) = nozolog Then nozolog = nozolog & " " & n.NAME_NOZOLOG
            Next
            row = plan.Rows.Add(Trim(p("FAM") & " " & p("IM") & " " & p("OT")), Convert.ToString(p("DR")), nozolog,
                                p("KOD_MKB"), p("STANDART"), p("PLAN_LECH"))
        End If
        Pokazat(row)
    End Sub
End Class
