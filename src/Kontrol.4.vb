' Runs the check of a prescription registry whose prescriptions are in DataSet11 and whose
' patients are in DataSet21, and shows the result in DataGridView3. Button2_Click first makes sure
' the registry number and date are not already in the stored registry list, asking for new ones
' through N_FO until the pair is unique. It then assigns the next registry ID, continues row IDs
' from the stored APT_RP tables, and copies patient and prescription rows into APT_RP. Each
' prescription is checked against the rules enabled in ERROR_RP, given a status, and paired with
' its patient in DataSet3. The status column sets the row colors, the header-click handler
' reapplies them, and Button9 clears the results.
Partial Public Class Kontrol
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Labels 40 and 30 form two loops: 30 repeats the N_FO dialog until a number is entered or it
    ''' is cancelled, and 40 re-runs the duplicate check with the new number and date. Everything
    ''' after that depends on N_schet, D_schet and ID_REESTR set in this first part, and on the rows
    ''' already in DataSet11 and DataSet21.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

40:
        ' The number, date and type shown in boxes 6, 5 and 4 are copied into boxes 1 to 3. The
        ' trimmed number and date become N_schet and D_schet, which the duplicate filter uses and
        ' which are stamped on every new prescription row.
        MaskedTextBox1.Text = MaskedTextBox6.Text
        N_schet = Trim(MaskedTextBox1.Text)
        MaskedTextBox2.Text = MaskedTextBox5.Text
        D_schet = Trim(MaskedTextBox2.Text)
        MaskedTextBox3.Text = MaskedTextBox4.Text

        ' DataSet3 holds the displayed results, so it is emptied before each run. reestr is
        ' refilled from the service so that the duplicate test and the ID count see the current
        ' list.
        DataSet3.Clear()

        reestr.Clear()

        reestr.Merge(Kontrol.WebServiceKONTROL.REESTRAPT_GET())

        BindingSource7.DataSource = reestr

        BindingSource7.DataMember = "reestrapt"

        ' This count is taken before the filter is applied, so it counts every stored registry,
        ' not just the matches.
        Dim count_reestr As Integer = reestr.Tables(0).Rows.Count

        ' A match needs both the same num and the same DATE text, so the same number with a
        ' different date is not treated as a duplicate.
        BindingSource7.Filter = "num='" & N_schet & "' and DATE='" & D_schet & "'"
        If BindingSource7.Count > 0 Then
            MsgBox("Реестр рецептов с номером №  " & N_schet + "   и датой " & D_schet & " существует в централизованной базе!" & vbCrLf & "                                              Контроль отменен!", MsgBoxStyle.Critical, "Контроль")
            MaskedTextBox1.Text = ""
            MaskedTextBox2.Text = ""
            MaskedTextBox3.Text = ""
            MaskedTextBox4.Text = ""
            MaskedTextBox5.Text = ""
            MaskedTextBox6.Text = ""
30:
            ' GoTo 30 comes back here, so the dialog is shown again until a number is typed or the
            ' user cancels.
            Dim y3 As DialogResult = N_FO.ShowDialog


            If y3 = Windows.Forms.DialogResult.OK Then
                ' In Visual Basic an empty string compares equal to Nothing, so a blank number box
                ' takes this branch.
                If N_FO.MaskedTextBox1.Text = Nothing Then
                    MsgBox("Вы не задали номер реестра фарморганизации !", MsgBoxStyle.Critical, "Контроль")
                    GoTo 30
                End If
            End If


            ' On cancel, both source tables are emptied and rezvhod is set to False before
            ' leaving, so the check does not run.
            If y3 = Windows.Forms.DialogResult.Cancel Then
                DataSet11.Clear()
                DataSet21.Clear()
                MsgBox("Ввод информации об исходных реестрах отменен пользователем !", MsgBoxStyle.Information, "Контроль")
                DataSet11.Clear()
                DataSet21.Clear()
                BindingSource7.RemoveFilter()
                rezvhod = False
                Exit Sub
            End If


            ' Any dialog result other than Cancel reaches this point, including OK with a number
            ' entered.
            MaskedTextBox6.Text = N_FO.MaskedTextBox1.Text
            MaskedTextBox5.Text = N_FO.DateTimePicker1.Text
            ' The registry type is read from the first prescription row only, so DataSet11 must
            ' not be empty. The values 0, 1 and 2 map to the three type names, and any other value
            ' leaves box 4 and TYPE_SCHET_str unchanged.
            Kontrol.TYPE_SCHET = DataSet11.Table.Rows(0).Item("TYPE_schet")
            Select Case Kontrol.TYPE_SCHET
                Case 0
                    MaskedTextBox4.Text = "Основной"
                    Kontrol.TYPE_SCHET_str = "Основной"
                Case 1
                    MaskedTextBox4.Text = "Дополнительный"
                    Kontrol.TYPE_SCHET_str = "Дополнительный"
                Case 2
                    MaskedTextBox4.Text = "Откорректированный"
                    Kontrol.TYPE_SCHET_str = "Откорректированный"
            End Select

            ' Jumping back to 40 copies the new number and date into boxes 1 and 2 and repeats the
            ' duplicate test. The loop therefore ends only on a unique pair or on a cancel.
            rezvhod = True
            BindingSource7.RemoveFilter()
            GoTo 40
        End If

        ' When no duplicate was found, rezvhod keeps the value it had before this click, and the
        ' run continues only if that value is True.
        If rezvhod = False Then
            MsgBox("Имеются проблемы в исходных файлах ! Контроль выполняться не будет !", MsgBoxStyle.Critical, "Контроль")
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        ' Both working tables are emptied and then refilled below with the rows of every stored
        ' registry, so the ID scans see all existing rows.
        APT_RP.APT_RP_L.Clear()
        APT_RP.APT_RP_P.Clear()



        BindingSource7.RemoveFilter()

        ' ID_REESTR is the ID of the last stored registry plus one; for example, IDs 3, 7 and 9
        ' give 10. This relies on the last row having the largest ID. The value is recomputed on
        ' each pass but does not change.
        If count_reestr = 0 Then
            ID_REESTR = 1
        Else

            For i = 0 To count_reestr - 1
                Dim MAX_ID As Integer = reestr.Tables(0).Rows(i).Item("ID")

                APT_RP.Merge(Kontrol.WebServiceKONTROL.APT_RP_GET(MAX_ID))
                ID_REESTR = reestr.Tables(0).Rows(count_reestr - 1).Item("ID") + 1
            Next

        End If

11:
        ' New patient and prescription IDs continue from the ID of the last row in each table, or
        ' from 0 when the table is empty. With a last patient ID of 250, the first new patient
        ' gets 251.
        Dim LR_COUNT_P As Integer = APT_RP.APT_RP_P.Rows.Count
        Dim IND_P As Integer
        Dim ID_P As Integer

        If LR_COUNT_P = 0 Then
            IND_P = 0
            ID_P = 0
        Else
            IND_P = APT_RP.APT_RP_P.Rows.Count - 1
            ID_P = CInt(APT_RP.APT_RP_P.Rows(IND_P).Item("ID"))
        End If

        Dim LR_COUNT_L As Integer = APT_RP.APT_RP_L.Rows.Count
        Dim IND_L As Integer
        Dim ID_L As Integer

        If LR_COUNT_L = 0 Then
            IND_L = 0
            ID_L = 0
        Else
            IND_L = APT_RP.APT_RP_L.Rows.Count - 1
            ID_L = CInt(APT_RP.APT_RP_L.Rows(IND_L).Item("ID"))
        End If
        ' On these typed tables Count is the number of rows, which gives how many prescriptions
        ' and patients to import.
        Dim LR_COUNT_ALL As Integer = DataSet11.Table.Count
        Dim PR_COUNT_ALL As Integer = DataSet21.Table.Count

        ' Each patient is appended without checks and tagged with ID_REESTR, so the loops below
        ' can tell this registry's patients from those merged in from earlier registries.
        For j = 0 To PR_COUNT_ALL - 1
            ID_P = ID_P + 1
            Dim newRow_APT_RP_S As System.Data.DataRow = APT_RP.APT_RP_P.NewRow()
            newRow_APT_RP_S("ID") = ID_P
            newRow_APT_RP_S("SS") = DataSet21.Table.Rows(j).Item("SS")
            newRow_APT_RP_S("SN_POL") = DataSet21.Table.Rows(j).Item("SN_POL")
            newRow_APT_RP_S("FAM") = DataSet21.Table.Rows(j).Item("FAM")
            newRow_APT_RP_S("IM") = DataSet21.Table.Rows(j).Item("IM")
            newRow_APT_RP_S("OT") = DataSet21.Table.Rows(j).Item("OT")
            newRow_APT_RP_S("W") = DataSet21.Table.Rows(j).Item("W")
            newRow_APT_RP_S("DR") = DataSet21.Table.Rows(j).Item("DR")
            newRow_APT_RP_S("C_KAT") = DataSet21.Table.Rows(j).Item("C_KAT")
            newRow_APT_RP_S("SN_DOC") = DataSet21.Table.Rows(j).Item("SN_DOC")
            newRow_APT_RP_S("C_DOC") = DataSet21.Table.Rows(j).Item("C_DOC")
            newRow_APT_RP_S("OKATO_OMS") = DataSet21.Table.Rows(j).Item("OKATO_OMS")
            newRow_APT_RP_S("QM_OGRN") = DataSet21.Table.Rows(j).Item("QM_OGRN")
            newRow_APT_RP_S("OKATO_REG") = DataSet21.Table.Rows(j).Item("OKATO_REG")
            newRow_APT_RP_S("ID_REESTR") = ID_REESTR
            APT_RP.APT_RP_P.Rows.Add(newRow_APT_RP_S)
        Next

        BindingSource1.DataSource = APT_RP
        BindingSource1.DataMember = "APT_RP_P"

        ' This count covers the earlier registries' patients as well as the new ones; the later
        ' loops skip the old patients by comparing ID_REESTR.
        Dim LR_COUNT_P_NEW As Integer = APT_RP.APT_RP_P.Rows.Count


        ' Each prescription gets the next ID plus this registry's ID, number and date, and then
        ' goes through the checks.
        For i = 0 To LR_COUNT_ALL - 1
            ID_L = ID_L + 1
            Dim newRow_APT_RP_L As System.Data.DataRow = APT_RP.APT_RP_L.NewRow()
            newRow_APT_RP_L("ID") = ID_L
            newRow_APT_RP_L("SS") = DataSet11.Table.Rows(i).Item("SS")
            newRow_APT_RP_L("OKATO_REG") = DataSet11.Table.Rows(i).Item("OKATO_REG")
            newRow_APT_RP_L("C_OGRN") = DataSet11.Table.Rows(i).Item("C_OGRN")
            newRow_APT_RP_L("MCOD") = DataSet11.Table.Rows(i).Item("MCOD")
            newRow_APT_RP_L("PCOD") = DataSet11.Table.Rows(i).Item("PCOD")
            newRow_APT_RP_L("DS") = DataSet11.Table.Rows(i).Item("DS")
            newRow_APT_RP_L("SN_LR") = DataSet11.Table.Rows(i).Item("SN_LR")
            newRow_APT_RP_L("DATE_VR") = DataSet11.Table.Rows(i).Item("DATE_VR")
            newRow_APT_RP_L("C_FINL") = DataSet11.Table.Rows(i).Item("C_FINL")
            newRow_APT_RP_L("PR_LR") = DataSet11.Table.Rows(i).Item("PR_LR")
            newRow_APT_RP_L("A_COD") = DataSet11.Table.Rows(i).Item("A_COD")
            newRow_APT_RP_L("NOMK_LS") = DataSet11.Table.Rows(i).Item("NOMK_LS")
            newRow_APT_RP_L("KO_ALL") = DataSet11.Table.Rows(i).Item("KO_ALL")
            newRow_APT_RP_L("DOZ_ME") = DataSet11.Table.Rows(i).Item("DOZ_ME")
            newRow_APT_RP_L("C_PFS") = DataSet11.Table.Rows(i).Item("C_PFS")
            newRow_APT_RP_L("DATE_OBR") = DataSet11.Table.Rows(i).Item("DATE_OBR")
            newRow_APT_RP_L("DATE_OTP") = DataSet11.Table.Rows(i).Item("DATE_OTP")
            newRow_APT_RP_L("SL_ALL") = DataSet11.Table.Rows(i).Item("SL_ALL")
            newRow_APT_RP_L("TYPE_SCHET") = DataSet11.Table.Rows(i).Item("TYPE_SCHET")
            newRow_APT_RP_L("FO_OGRN") = DataSet11.Table.Rows(i).Item("FO_OGRN")
            newRow_APT_RP_L("P_KEK") = DataSet11.Table.Rows(i).Item("P_KEK")
            newRow_APT_RP_L("D_TYPE") = DataSet11.Table.Rows(i).Item("D_TYPE")
            newRow_APT_RP_L("GUID") = DataSet11.Table.Rows(i).Item("GUID")
            newRow_APT_RP_L("ID_REESTR") = ID_REESTR
            newRow_APT_RP_L("N_SCHET") = N_schet
            newRow_APT_RP_L("DATE_SCHET") = D_schet


            ' Only type 0 has a branch. For any other TYPE_SCHET, the built row is neither checked
            ' nor added to APT_RP_L, and nothing is shown in DataSet3.
            Select Case Kontrol.TYPE_SCHET
                Case 0

                    ' Error settings are reloaded for every prescription. If the service fails,
                    ' the whole check stops, and the prescription rows built so far are cleared.
                    ERROR_RP.Clear()
                    Try
                        ERROR_RP.Merge(Kontrol.WebServiceKONTROL.ERROR_RP_GET())
                    Catch ex As Exception
                        APT_RP.APT_RP_L.Clear()
                        Me.DataSet3.Clear()
                        Me.Cursor = Cursors.Default
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Контроль")
                        Exit Sub
                    End Try

                    ' Rules are picked by position in ERROR_RP: row 11 is the patient check and
                    ' row 10 the diagnosis check, so the table needs at least twelve rows in that
                    ' order. PROV switches a rule on, and ERROR is the text written into the
                    ' prescription.
                    If ERROR_RP.Tables(0).Rows(11).Item("PROV") = True Then
                        Dim SS_rp2 As String = newRow_APT_RP_L("SS")


                        For j = 0 To LR_COUNT_P_NEW - 1

                            ' For each patient of this registry with the prescription's SS, the
                            ' name and SS are looked up together in the person register. If there
                            ' is no match, rule 11's error is written into ERR_TYPE, replacing
                            ' whatever was there.
                            If SS_rp2 = APT_RP.APT_RP_P.Rows(j).Item("SS") And APT_RP.APT_RP_P.Rows(j).Item("ID_REESTR") = ID_REESTR Then

                                Dim FAM_rpp As String = Trim(APT_RP.APT_RP_P.Rows(j).Item("FAM").ToString)
                                Dim IM_rpp As String = Trim(APT_RP.APT_RP_P.Rows(j).Item("IM").ToString)
                                Dim OT_rpp As String = Trim(APT_RP.APT_RP_P.Rows(j).Item("OT").ToString)

                                Dim count_fiosss As Integer = WebServicePERSONA.REGPERS_FIOSS(FAM_rpp, IM_rpp, OT_rpp, SS_rp2).REG_PERSONA.Count

                                If count_fiosss <= 0 Then
                                    newRow_APT_RP_L.Item("ERR_TYPE") = ERROR_RP.Tables(0).Rows(11).Item("ERROR")
                                End If

                            End If

                        Next

                    End If


                    If ERROR_RP.Tables(0).Rows(10).Item("PROV") = True Then
                        Dim DS1 As String = Trim(newRow_APT_RP_L("DS"))

                        Kontrol.MKB_kodmkb.Clear()
                        Kontrol.MKB_kodmkb.Merge(Kontrol.WebServiceMKB.MKB_VIAKODMRD(DS1))
                        ' A diagnosis code is valid when the lookup's first row has kod_nozolog
                        ' set; a code the lookup does not find is not. If ERR_TYPE is still empty
                        ' the code goes there, otherwise into ERR1_TYPE.
                        If Kontrol.MKB_kodmkb.Tables(0).Rows.Count = 0 OrElse IsDBNull(Kontrol.MKB_kodmkb.Tables(0).Rows(0).Item("kod_nozolog")) = True Then
                            If IsDBNull(newRow_APT_RP_L("ERR_TYPE")) = True Then
                                newRow_APT_RP_L("ERR_TYPE") = ERROR_RP.Tables(0).Rows(10).Item("ERROR")
                            Else
                                newRow_APT_RP_L("ERR1_TYPE") = ERROR_RP.Tables(0).Rows(10).Item("ERROR")
                            End If
                        End If


                    End If


                    ' The row is added to the table before its status is set. The later
                    ' assignments go to the same row object, so they still reach the table.
                    APT_RP.APT_RP_L.Rows.Add(newRow_APT_RP_L)
                    view_DS3 = New DataView(Me.DataSet3.DataTable1)
                    Dim SS_lsr As String = Trim(newRow_APT_RP_L("SS"))

                    ' SS and ID_REESTR are compared here after trimming. A prescription whose SS
                    ' matches no patient adds no display row and never gets a STATUS. One that
                    ' matches several patients adds one display row per patient.
                    For j = 0 To LR_COUNT_P_NEW - 1
                        If Trim(APT_RP.APT_RP_P.Rows(j).Item("SS")) = SS_lsr And Trim(APT_RP.APT_RP_P.Rows(j).Item("ID_REESTR")) = ID_REESTR Then
                            Dim row_ds3 As System.Data.DataRow = Me.DataSet3.Tables(0).NewRow()
                            Dim FAM_rp As String = Trim(APT_RP.APT_RP_P.Rows(j).Item("FAM").ToString)
                            Dim IM_rp As String = Trim(APT_RP.APT_RP_P.Rows(j).Item("IM").ToString)
                            Dim OT_rp As String = Trim(APT_RP.APT_RP_P.Rows(j).Item("OT").ToString)
                            Dim W_rp As String = Trim(APT_RP.APT_RP_P.Rows(j).Item("W").ToString)
                            Dim C_KAT_rp As String = Trim(APT_RP.APT_RP_P.Rows(j).Item("C_KAT").ToString)
                            Dim SN_POL_rp As String = Trim(APT_RP.APT_RP_P.Rows(j).Item("SN_POL").ToString)
                            Dim DR_rp As String = Trim(APT_RP.APT_RP_P.Rows(j).Item("DR").ToString)
                            SP_TOV.Clear()

                            row_ds3("SS") = SS_lsr
                            row_ds3("FAM") = FAM_rp
                            row_ds3("IM") = IM_rp
                            row_ds3("OT") = OT_rp
                            row_ds3("W") = W_rp
                            row_ds3("DR") = DR_rp
                            row_ds3("C_KAT") = C_KAT_rp
                            row_ds3("SN_POL") = SN_POL_rp
                            row_ds3("C_OGRN") = newRow_APT_RP_L("C_OGRN")
                            row_ds3("MCOD") = newRow_APT_RP_L("MCOD")
                            row_ds3("PCOD") = newRow_APT_RP_L("PCOD")
                            row_ds3("DS") = newRow_APT_RP_L("DS")
                            row_ds3("SN_LR") = newRow_APT_RP_L("SN_LR")

                            row_ds3("DATE_VR") = newRow_APT_RP_L("DATE_VR")

                            row_ds3("C_FINL") = newRow_APT_RP_L("C_FINL")
                            row_ds3("PR_LR") = newRow_APT_RP_L("PR_LR")
                            row_ds3("A_COD") = newRow_APT_RP_L("A_COD")
                            row_ds3("NOMK_LS") = newRow_APT_RP_L("NOMK_LS")
                            ' The medicine name is looked up by NOMK_LS and taken from the first
                            ' result row, so NOMK_LS must convert to an integer and the lookup
                            ' must return at least one row.
                            Dim NOMK_LS2 As Integer = CInt(newRow_APT_RP_L("NOMK_LS"))

                            SP_TOV.Merge(Kontrol.WebServiceLS.SP_TOV(NOMK_LS2))

                            row_ds3("TN") = SP_TOV.Tables(0).Rows(0).Item("NAME_MED").ToString()


                            row_ds3("KO_ALL") = newRow_APT_RP_L("KO_ALL")
                            row_ds3("DOZ_ME") = newRow_APT_RP_L("DOZ_ME")
                            row_ds3("C_PFS") = newRow_APT_RP_L("C_PFS")
                            row_ds3("DATE_OBR") = newRow_APT_RP_L("DATE_OBR")
                            row_ds3("DATE_OTP") = newRow_APT_RP_L("DATE_OTP")
                            row_ds3("SL_ALL") = newRow_APT_RP_L("SL_ALL")

                            row_ds3("D_TYPE") = newRow_APT_RP_L("D_TYPE")
                            row_ds3("ERR_TYPE") = newRow_APT_RP_L("ERR_TYPE")
                            row_ds3("ERR1_TYPE") = newRow_APT_RP_L("ERR1_TYPE")

                            ' A prescription with all three error fields empty gets status 1, and
                            ' its full SL_ALL becomes SL_OP. Any error gives status 0 and an SL_OP
                            ' of 0. ERR2_TYPE is only read in this method.
                            If newRow_APT_RP_L("ERR_TYPE").ToString = "" And newRow_APT_RP_L("ERR1_TYPE").ToString = "" And newRow_APT_RP_L("ERR2_TYPE").ToString = "" Then
                                newRow_APT_RP_L("STATUS") = 1
                                newRow_APT_RP_L("SL_OP") = newRow_APT_RP_L("SL_ALL")
                                row_ds3("STATUS") = 1
                            Else
                                newRow_APT_RP_L("STATUS") = 0
                                newRow_APT_RP_L("SL_OP") = 0
                                row_ds3("STATUS") = 0
                            End If

                            Me.DataSet3.Tables(0).Rows.Add(row_ds3)

                        End If

                    Next


            End Select

        Next

        BindingSource2.DataSource = APT_RP
        BindingSource2.DataMember = "APT_RP_L"

        Me.Cursor = Cursors.Default
        ' The rows are sorted by DATE_OTP before coloring, so the colors are applied in the final
        ' row order.
        BindingSource5.Sort = "DATE_OTP"

        Dim rr As Integer = DataGridView3.RowCount
        Dim oo As Integer
        For oo = 0 To rr - 1
            ' Cell 13 is read as the status and colors the row's first cell: 0 pink, 1 green, 2
            ' yellow. Any other value leaves the cell uncolored.
            Dim stat As String = DataGridView3.Rows(oo).Cells(13).Value.ToString
            If stat = CStr(0) Then
                DataGridView3.Rows(oo).Cells(0).Style.BackColor = Color.LightPink
            ElseIf stat = CStr(1) Then
                DataGridView3.Rows(oo).Cells(0).Style.BackColor = Color.LightGreen
            ElseIf stat = CStr(2) Then
                DataGridView3.Rows(oo).Cells(0).Style.BackColor = Color.Yellow
            End If
        Next

        MsgBox("Проверка реестра рецептов закончена!", MsgBoxStyle.Information, "Контроль")
        ' Moves to the last row, which after the sort is the one with the latest DATE_OTP.
        BindingSource5.MoveLast()
        DataGridView3.Focus()

10:
        Exit Sub
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Opens the Reestr form as an MDI child of Form1 and disables its menu item before showing it,
    ''' so the menu cannot open another copy.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim fm2 As Reestr = New Reestr()
        fm2.MdiParent = Form1
        Form1.ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem.Enabled = False

        fm2.Show()
    End Sub

    ''' <summary>
    ''' Clicking a header re-sorts the grid, so the status colors are applied again to match each
    ''' row's new position, using the same cell 13 mapping as Button2_Click.
    ''' </summary>
    Private Sub DataGridView3_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView3.ColumnHeaderMouseClick


        Dim rr As Integer = DataGridView3.RowCount
        Dim oo As Integer
        For oo = 0 To rr - 1
            Dim stat As String = DataGridView3.Rows(oo).Cells(13).Value.ToString
            If stat = CStr(0) Then
                DataGridView3.Rows(oo).Cells(0).Style.BackColor = Color.LightPink
            ElseIf stat = CStr(1) Then
                DataGridView3.Rows(oo).Cells(0).Style.BackColor = Color.LightGreen
            ElseIf stat = CStr(2) Then
                DataGridView3.Rows(oo).Cells(0).Style.BackColor = Color.Yellow
            End If
        Next

    End Sub

    ''' <summary>
    ''' Resets the screen for a new check by clearing the DataSet3 results and boxes 1 to 3. Boxes 4
    ''' to 6 keep their values.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        BindingSource5.RemoveFilter()
        PictureBox1.Visible = False
        Me.DataSet3.Clear()
        MaskedTextBox1.Text = ""
        MaskedTextBox2.Text = ""
        MaskedTextBox3.Text = ""
    End Sub
End Class
