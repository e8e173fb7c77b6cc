Imports System.IO

Partial Public Class Kontrol
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Утверждение результатов контроля: the statuses shown, with the prescriptions accepted by
    ''' hand, go into the register's APT_RP rows; those rows go to the server (APT_RP_PUT), then its
    ''' REESTRAPT row with UTV (REESTRAPT_PUT); reestr is reloaded, so from then on the register is
    ''' approved: "Вывод файла отказов" works and "Контроль" refuses its number and date.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' The grid's table is empty until a control has been run, and there is nothing to approve
        ' then.
        If DataSet3.Tables(0).Rows.Count = 0 Then
            MsgBox("Отсутствуют рецепты, прошедшие контроль!", MsgBoxStyle.Exclamation, "Контроль")
            Exit Sub
        End If
        reestr.Clear()
        reestr.Merge(WebServiceKONTROL.REESTRAPT_GET)
        ' This uses the freshly reloaded reestr. Any row with this number and date already marked
        ' UTV means the register was approved before, so approval is refused.
        BindingSource7.Filter = "num='" + N_schet + "' and DATE='" + D_schet + "' and UTV='true'"
        If BindingSource7.Count > 0 Then
            BindingSource7.RemoveFilter()
            MsgBox("Результаты контроля реестра рецептов с номером №  " + N_schet + "   и датой " + D_schet + " Утверждены! Действие выполнить невозможно!", MsgBoxStyle.Exclamation, "Контроль")
            Exit Sub
        End If
        BindingSource7.RemoveFilter()
        Me.Cursor = Cursors.WaitCursor

        ' A prescription's lines share one STATUS; the accepted sum is SL_ALL unless it failed.
        Dim SUMMA, SL_OP As Decimal
        Dim recepty As New List(Of String)
        ' Each line of this register takes the STATUS of the first control line with the same
        ' SN_LR. A line that has no control line keeps its stored STATUS.
        For Each row As DataRow In APT_RP.APT_RP_L.Select("ID_REESTR=" & ID_REESTR)
            Dim lines() As DataRow = DataSet3.DataTable1.Select("SN_LR='" & row("SN_LR") & "'")
            If lines.Length > 0 Then row("STATUS") = lines(0)("STATUS")
            ' Example: a line with STATUS 2 and SL_ALL 150.00 gets SL_OP 150.00 and adds to both
            ' totals. With STATUS 0 it adds 150.00 to SUMMA only.
            row("SL_OP") = If(row("STATUS") = 0, 0, row("SL_ALL"))
            SUMMA += row("SL_ALL")
            SL_OP += row("SL_OP")
            ' Distinct prescription numbers: three lines from two prescriptions give KOL_RP 2.
            If Not recepty.Contains(row("SN_LR")) Then recepty.Add(row("SN_LR"))
        Next
        Dim rp As New localhost18.APT_RP1
        ' Both the drug lines (L) and the patient rows (P) of this register go to the server in
        ' one dataset. The L rows carry the statuses and SL_OP set above.
        rp.Merge(APT_RP.APT_RP_L.Select("ID_REESTR=" & ID_REESTR))
        rp.Merge(APT_RP.APT_RP_P.Select("ID_REESTR=" & ID_REESTR))
        WebServiceKONTROL.APT_RP_PUT(rp)

        Dim utv As New localhost18.REESTRAPT1
        Dim r As DataRow = utv.Tables(0).NewRow()
        r("ID") = ID_REESTR
        r("NUM") = N_schet
        r("DATE") = CDate(D_schet)
        ' Only the base names of the loaded L and P files are recorded.
        r("VF_L") = Path.GetFileNameWithoutExtension(filename_L)
        r("VF_P") = Path.GetFileNameWithoutExtension(filename_P)
        ' The record counts are those actually sent in rp, so they match what APT_RP_PUT received.
        r("KOL_ZAP_L") = rp.APT_RP_L.Rows.Count
        r("KOL_ZAP_P") = rp.APT_RP_P.Rows.Count
        r("KOL_RP") = recepty.Count
        r("SUMMA") = SUMMA
        r("SL_OP") = SL_OP
        r("UTV") = True
        r("DATE_UTV") = Today
        r("TYPE_SCHET") = TYPE_SCHET
        utv.Tables(0).Rows.Add(r)
        WebServiceKONTROL.REESTRAPT_PUT(utv)

        ' After reloading, reestr holds the UTV row just sent, so the check above refuses a second
        ' approval of the same number and date.
        reestr.Clear()
        reestr.Merge(WebServiceKONTROL.REESTRAPT_GET)
        Me.Cursor = Cursors.Default
        MsgBox("Результаты контроля реестра рецептов с номером №  " + N_schet + "   и датой " + D_schet + " утверждены!", MsgBoxStyle.Information, "Контроль")
    End Sub

    ''' <summary>
    ''' Протокол: the control protocol (kontrol_protokol.frx): the register's prescriptions that
    ''' failed control, with their error codes, and the texts of those errors.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If DataSet3.Tables(0).Rows.Count = 0 Then
            MsgBox("Отсутствуют рецепты, прошедшие контроль!", MsgBoxStyle.Exclamation, "Контроль")
            Exit Sub
        End If
        ' Collects the distinct non-empty codes from all three error columns of every line.
        Dim kody As New List(Of String)
        For Each row As DataRow In DataSet3.DataTable1.Rows
            For Each kod In New String() {row("ERR_TYPE").ToString, row("ERR1_TYPE").ToString, row("ERR2_TYPE").ToString}
                If kod <> "" AndAlso Not kody.Contains(kod) Then kody.Add(kod)
            Next
        Next
        ' "0" keeps the IN list non-empty. With no errors at all the filter reads ERROR IN (0)
        ' instead of an invalid ERROR IN ().
        kody.Add("0")
        ' The previous report is disposed before a new one is loaded, so repeated clicks do not
        ' keep old reports alive.
        If Report1 IsNot Nothing Then Report1.Dispose()
        Report1 = New FastReport.Report
        Report1.Load(Application.StartupPath + "\kontrol_protokol.frx")
        ' STATUS<>1 selects both the failed lines (0) and those accepted by hand (2), sorted so
        ' that each prescription's lines are adjacent.
        Report1.RegisterData(New DataView(DataSet3.DataTable1, "STATUS<>1", "SN_LR", DataViewRowState.CurrentRows), "protokol")
        Report1.RegisterData(New DataView(ERROR_RP.Tables(0), "ERROR IN (" & String.Join(",", kody) & ")", "ERROR", DataViewRowState.CurrentRows), "errors")
        Report1.SetParameterValue("reestr_N", MaskedTextBox1.Text)
        Report1.SetParameterValue("reestr_D", MaskedTextBox2.Text)
        Report1.SetParameterValue("reestr_T", MaskedTextBox3.Text)
        Report1.Show()
    End Sub

    ''' <summary>
    ''' Рецепт подробно: the card of the selected line's prescription in Recept_blank, filled as
    ''' ReestrRP_podrobno fills it; afterwards the grid gets its filter and position back.
    ''' </summary>
    Private Sub ПодробноToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПодробноToolStripMenuItem.Click
        ' The card is built from exactly one selected line; with none or several selected it
        ' stops.
        Dim RowCount As Integer = DataGridView3.Rows.GetRowCount(DataGridViewElementStates.Selected)
        If RowCount = 0 Then
            MsgBox("Вы не выбрали ни одной строки !", vbExclamation, "Контроль") : Exit Sub
        ElseIf RowCount > 1 Then
            MsgBox("Вы выбрали больше одной строки !", vbExclamation, "Контроль") : Exit Sub
        End If
        ' The user's filter and position are saved here, because the grid is narrowed to one
        ' prescription below and restored after the card closes.
        Dim filtr As String = BindingSource5.Filter
        Posold = BindingSource5.Position
        ' Once filtered by the selected line's prescription number, the grid holds only that
        ' prescription's lines. The loop that fills the card's drug list relies on this.
        BindingSource5.Filter = "SN_LR='" & DataGridView3.Rows(Posold).Cells(0).Value & "'"
        pos2 = BindingSource5.Position
        Dim line As DataGridViewRow = DataGridView3.Rows(pos2)
        Dim MO_O_Q As String = Nothing

        Recept_blank.TextBox3.Text = line.Cells(19).Value.ToString
        Recept_blank.TextBox2.Text = ""
        Recept_blank.TextBox1.Text = ""
        Recept_blank.TextBox26.Text = ""
        ' Finds the prescribing clinic by the C_OGRN in cell 19, taking its name and MO. The MO is
        ' then looked up in MO_DS for its name. A later match overwrites an earlier one.
        For Each lpu As DataRow In Dopusk.TLPU.TLPU.Rows
            If lpu("C_OGRN") = Trim(line.Cells(19).Value.ToString) Then
                Recept_blank.TextBox2.Text = lpu("M_NAMES")
                MO_O_Q = lpu("MO")
            End If
        Next
        For Each mo As DataRow In Dopusk.MO_DS.MO.Rows
            If mo("MO") = MO_O_Q Then Recept_blank.TextBox1.Text = mo("NAIM")
        Next
        Recept_blank.TextBox4.Text = line.Cells(20).Value.ToString
        Recept_blank.TextBox25.Text = line.Cells(21).Value.ToString
        Recept_blank.TextBox6.Text = line.Cells(0).Value.ToString
        Recept_blank.TextBox7.Text = line.Cells(22).Value.ToString.Substring(0, 10)
        Recept_blank.TextBox8.Text = line.Cells(17).Value.ToString
        Recept_blank.TextBox10.Text = line.Cells(23).Value.ToString
        Recept_blank.TextBox11.Text = line.Cells(24).Value.ToString
        Recept_blank.TextBox9.Text = line.Cells(5).Value.ToString
        MKB_kodmkb.Clear()
        ' Diagnosis text for the code in cell 5. An unknown code leaves the field empty.
        MKB_kodmkb.Merge(WebServiceMKB.MKB_VIAKODMRD(Trim(line.Cells(5).Value.ToString)))
        Recept_blank.TextBox24.Text = If(MKB_kodmkb.Tables(0).Rows.Count > 0, MKB_kodmkb.Tables(0).Rows(0).Item("NAME").ToString, "")
        Recept_blank.TextBox16.Text = line.Cells(14).Value.ToString
        Recept_blank.TextBox17.Text = line.Cells(18).Value.ToString
        Recept_blank.TextBox12.Text = line.Cells(2).Value.ToString
        Recept_blank.TextBox14.Text = line.Cells(3).Value.ToString
        Recept_blank.TextBox13.Text = line.Cells(4).Value.ToString
        Recept_blank.TextBox15.Text = line.Cells(16).Value.ToString.Substring(0, 10)
        Recept_blank.TextBox29.Text = line.Cells(27).Value.ToString.Substring(0, 10)
        Recept_blank.TextBox28.Text = line.Cells(1).Value.ToString.Substring(0, 10)
        ' Pharmacy name, matched on the first 13 characters of cell 25.
        For Each apt As DataRow In APTEKA.TAPT.Rows
            If apt("FO_OGRN") = line.Cells(25).Value.ToString.Substring(0, 13) Then Recept_blank.TextBox26.Text = apt("FO_NAMEF")
        Next
        ' Error codes are 1-based row numbers into ERROR_RP; an empty code has no text.
        For Each oshibka In {Tuple.Create(10, Recept_blank.TextBox21, Recept_blank.TextBox18), Tuple.Create(11, Recept_blank.TextBox22, Recept_blank.TextBox19), Tuple.Create(12, Recept_blank.TextBox23, Recept_blank.TextBox20)}
            Dim kod As String = line.Cells(oshibka.Item1).Value.ToString
            oshibka.Item2.Text = kod
            ' Example: code "3" reads the MEMO of row index 2.
            oshibka.Item3.Text = If(kod = "", "", ERROR_RP.Tables(0).Rows(kod - 1).Item("MEMO").ToString)
        Next
        ' The card's drug table is cleared first, so lines of a previously opened prescription do
        ' not remain.
        Recept_blank.DataSet1.Clear()
        ' Under the filter set above, these are only the lines of the chosen prescription.
        For Each lek As DataGridViewRow In DataGridView3.Rows
            Dim newRow1 As DataRow = Recept_blank.DataSet1.Tables(0).NewRow()
            newRow1("NOMK_LS") = lek.Cells(6).Value
            newRow1("C_PFS") = lek.Cells(29).Value
            newRow1("TN") = lek.Cells(7).Value
            newRow1("KO_ALL") = lek.Cells(8).Value
            newRow1("SL_ALL") = lek.Cells(9).Value
            Recept_blank.DataSet1.Tables(0).Rows.Add(newRow1)
        Next
        Recept_blank.DataSet1.AcceptChanges()
        Recept_blank.ShowDialog()

        ' Restoring the filter refills the grid, so the saved position is set again and the status
        ' colours are reapplied.
        BindingSource5.Filter = filtr
        BindingSource5.Position = Posold
        For Each row As DataGridViewRow In DataGridView3.Rows
            ' Colours each row's first cell by the value in cell 13: 0 pink, 1 green, 2 yellow.
            Select Case row.Cells(13).Value.ToString
                Case 0
                    row.Cells(0).Style.BackColor = Color.LightPink
                Case 1
                    row.Cells(0).Style.BackColor = Color.LightGreen
                Case 2
                    row.Cells(0).Style.BackColor = Color.Yellow
            End Select
        Next
    End Sub
End Class
