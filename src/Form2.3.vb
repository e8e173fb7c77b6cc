' Three menu handlers act on the rows selected in DataGridView1 of the patient register. Two of
' them fill a FastReport report from exactly one selected grid row, look up the document type name
' and the medical organisation's details in the Dopusk reference tables by code, and then show the
' report. The third builds one DataSet1 row for each selected patient that is found in
' Persona.REG_PERSONA and passes a status-based access check from a web service. After the user
' confirms, it advances those patients' statuses, writes DataSet1 to an XML file and sends Persona
' to a web service. Report1 is shared by the two report handlers, and each one disposes the
' previous instance before loading its own template.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Export buffer: only its first table is used, and rows are appended to it by position, so it
    ''' must be empty when an export starts.
    ''' </summary>
    Friend WithEvents DataSet1 As System.Data.DataSet
    ''' <summary>
    ''' Picks the target path for the XML export; its FileName is preset before the dialog opens.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' Fills the 3.frx notice report from the single selected row, but only when that row's status
    ''' cell (column 22) holds 31; any other status shows an error and no report.
    ''' </summary>
    Private Sub ПечатьИзвещенияОбИсключенииToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПечатьИзвещенияОбИсключенииToolStripMenuItem.Click
        Dim status, KOD_MO, KOD_MO_GV2, kod_doc, GV_KOD_ME As String
        Dim i, j, k As Integer

        ' Exactly one selected row is accepted, so the scan below finds at most one row to use.
        Dim stroka_col As Integer = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)
        k = DataGridView1.Rows.Count
        If stroka_col > 1 Then
            MsgBox("Вы выбрали больше одной строки !", MsgBoxStyle.Exclamation, "Регистр")
            Exit Sub
        ElseIf stroka_col = 0 Then
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Регистр")
            Exit Sub
        Else
            ' Report1 is also used by the patient card handler, so the old instance is disposed
            ' before a fresh report is created and loaded.
            If Report1 IsNot Nothing Then Report1.Dispose()
            Report1 = New FastReport.Report
            ' The template is read from the application's startup folder by plain string
            ' concatenation of the path.
            Report1.Load(Application.StartupPath + "\3.frx")

            j = DataGridView1.Rows.Count
            ' Every grid row is scanned, because the selected row's position is not known in
            ' advance; only the row whose Selected flag is set is used.
            For i = 0 To j - 1
                If DataGridView1.Rows(i).Selected Then
                    status = Trim(DataGridView1.Rows(i).Cells(22).Value.ToString)
                    ' With late binding, the trimmed status text is converted to a number for this
                    ' comparison, so "31" matches; text that is not numeric raises a cast error
                    ' instead of reaching the Else branch.
                    If status = 31 Then
                        Me.Cursor = Cursors.WaitCursor
                        Dim GV, fam_GV, ADRES_LPU, MO, doc_naim, Tvr_complex As String
                        Report1.SetParameterValue("FAM", Trim(DataGridView1.Rows(i).Cells(5).Value.ToString()))
                        Report1.SetParameterValue("IM", Trim(DataGridView1.Rows(i).Cells(6).Value.ToString()))
                        Report1.SetParameterValue("OT", Trim(DataGridView1.Rows(i).Cells(7).Value.ToString()))
                        '-----------------------------------------дата рождения
                        Report1.SetParameterValue("DR1", Trim(DataGridView1.Rows(i).Cells(9).Value.ToString()).Substring(0, 2))
                        ' Together with DR1, the birth date text in column 9 is cut at fixed
                        ' positions, which assumes a dd.mm.yyyy start: "05.03.1950 0:00:00" gives
                        ' DR1 "05", DR2 "03" and DR3 "1950". Text shorter than ten characters
                        ' throws.
                        Report1.SetParameterValue("DR2", Trim(DataGridView1.Rows(i).Cells(9).Value.ToString()).Substring(3, 2))
                        Report1.SetParameterValue("DR3", Trim(DataGridView1.Rows(i).Cells(9).Value.ToString()).Substring(6, 4))
                        ' Column 26 is also the key for the tvr_complex lookup further down.
                        Report1.SetParameterValue("PCOD", Trim(DataGridView1.Rows(i).Cells(26).Value.ToString()))

                        Report1.SetParameterValue("SER_DOC", Trim(DataGridView1.Rows(i).Cells(11).Value.ToString()))
                        Report1.SetParameterValue("N_DOC", Trim(DataGridView1.Rows(i).Cells(12).Value.ToString()))

                        Report1.SetParameterValue("RABOTA", Trim(DataGridView1.Rows(i).Cells(29).Value.ToString()))
                        Report1.SetParameterValue("OBOSN", Trim(DataGridView1.Rows(i).Cells(30).Value.ToString()))
                        kod_doc = Trim(DataGridView1.Rows(i).Cells(13).Value.ToString)
                        ' Linear search of the document type table by KOD; every matching row sets
                        ' doc_naim again, so the last match wins, and with no match the parameter
                        ' is never set for this report.
                        For n = 0 To Dopusk.DOC.DOC.Rows.Count - 1
                            If kod_doc = Dopusk.DOC.DOC.Rows(n)("KOD") Then
                                doc_naim = Dopusk.DOC.DOC.Rows(n)("NAME")
                                Report1.SetParameterValue("doc_naim", doc_naim)
                            End If
                        Next
                        Report1.SetParameterValue("VIDAN_DOC", Trim(DataGridView1.Rows(i).Cells(14).Value.ToString()))
                        ' Only the first ten characters of the issue date text are kept, which
                        ' drops any time part.
                        Report1.SetParameterValue("Data_DOC", Trim(DataGridView1.Rows(i).Cells(15).Value.ToString()).Substring(0, 10))
                        Report1.SetParameterValue("MKB", Trim(DataGridView1.Rows(i).Cells(20).Value.ToString()))
                        KOD_MO = Trim(DataGridView1.Rows(i).Cells(25).Value.ToString)
                        ' The organisation row is found by its MCOD equal to column 25. The head's
                        ' full name is assembled from FAM_GV, IM_GV and OT_GV in that order,
                        ' separated by spaces. As with the document lookup, the last matching row
                        ' wins.
                        For p = 0 To Dopusk.TLPU.TLPU.Rows.Count - 1
                            If KOD_MO = Dopusk.TLPU.TLPU.Rows(p)("MCOD") Then
                                KOD_MO_GV2 = Dopusk.TLPU.TLPU.Rows(p)("C_OGRN")
                                GV_KOD_ME = Dopusk.TLPU.TLPU.Rows(p)("FAM_GV")
                                GV = Dopusk.TLPU.TLPU.Rows(p)("IM_GV")
                                fam_GV = Dopusk.TLPU.TLPU.Rows(p)("OT_GV")
                                ADRES_LPU = Dopusk.TLPU.TLPU.Rows(p)("ADRES")
                                MO = Dopusk.TLPU.TLPU.Rows(p)("M_NAMES")
                                Report1.SetParameterValue("C_OGRN", KOD_MO_GV2)
                                Report1.SetParameterValue("ADRESlpu", ADRES_LPU)
                                Report1.SetParameterValue("GV", GV_KOD_ME & " " & GV & " " & fam_GV)
                                Report1.SetParameterValue("M_NAMES", MO)
                            End If
                        Next
                        ' tvr_complex comes from TVR_VIA_LPU, whose rows are matched by pcod
                        ' against the PCOD value taken from column 26.
                        For n = 0 To TVR_VIA_LPU.TLPU.Rows.Count - 1
                            If Trim(DataGridView1.Rows(i).Cells(26).Value.ToString()) = TVR_VIA_LPU.TLPU.Rows(n)("pcod") Then
                                Tvr_complex = TVR_VIA_LPU.TLPU.Rows(n)("tvrcomplex")
                                Report1.SetParameterValue("tvr_complex", Tvr_complex)
                            End If
                        Next

                        Report1.SetParameterValue("N_NAPR", Trim(DataGridView1.Rows(i).Cells(2).Value.ToString()))
                        Report1.SetParameterValue("ADRES_persona", Trim(DataGridView1.Rows(i).Cells(10).Value.ToString()))
                    Else : MsgBox("Статус пациента не позволяет сформировать Форму 02-ФР", MsgBoxStyle.Critical, "Регистр")
                        ' Leaving here skips Report1.Show, so nothing is displayed for a row with
                        ' any other status.
                        Exit Sub
                    End If
                End If
            Next
            ' The cursor is reset and the report shown only after the loop, once all parameters
            ' are set.
            Me.Cursor = Cursors.Default
            Report1.Show()
        End If
    End Sub
    ''' <summary>
    ''' Builds the export table from the selected rows, then on confirmation advances each exported
    ''' patient's status, saves the XML and pushes Persona to the server.
    ''' </summary>
    Private Sub РеестрПациентовВМЗСРРФфайлXmlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles РеестрПациентовВМЗСРРФфайлXmlToolStripMenuItem.Click

        ' Clearing removes rows left from the previous export; strkod below starts from -1 and
        ' relies on the table being empty so that it matches the new row indexes.
        Me.DataSet1.Clear()
        Me.DataSet1.AcceptChanges()

        Dim kod_doc_xml As String
        Dim n As Integer = 0
        Dim k As Integer
        ' Any number of selected rows is allowed here, unlike the report handlers.
        k = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)
        If k = 0 Then
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Регистр")
            Exit Sub
        ElseIf k > 0 Then
            Dim vvod As Integer
            Dim SS, F, I, O, ADRES, V_DR As String
            Dim kol_str_massive As Integer
            Dim index_velichina As Integer
            Dim i_data As Date
            Dim status, kod_stroki As Integer
            Dim strMKB As String
            Dim kod_mkb_xml As String
            Dim Series_doc, SMO_NAME As String
            Dim strkod As Integer
            Dim Number_DOC As String
            Dim VIDAN_DOC As String
            Dim MSG As DialogResult
            Dim SEROMS, NOMS As String
            Dim d_right_rez As Integer
            Dim rows_index As ArrayList
            Dim index_massive As String
            Dim str1 As String
            Dim mesto_KOD_lpu_Spr_mcods As String
            Dim M_kod_lpu_spr_mcods As String
            Dim Answer As DialogResult
            Dim kol_record_v_gs As Integer
            Dim PATH_export_xml As String
            Dim index_stroki, kod_lpu_People, kol_lpu_people, kol_lpu_persona, kol_record_spr_mcods As Integer
            Dim MKB_ZAPROS, Kod_MKB_MOSK, Strocheck, strok As String
            rows_index = New ArrayList()
            rows_index.Clear()
            ' strkod is the index of the last row added to DataSet1; -1 means none yet, and strkod
            ' + 1 is the count of exported rows.
            strkod = -1
            kol_str_massive = 0
            ' The row counts are read once before the loops; the tables are not resized inside
            ' them.
            kol_lpu_people = Persona.REG_PERSONA.Count
            kol_record_v_gs = Dopusk.DOC.DOC.Count
            kol_record_spr_mcods = Dopusk.TLPU.TLPU.Count
            For kol_terr = 0 To DataGridView1.Rows.Count - 1
                Me.Cursor = Cursors.WaitCursor
                ' The Boolean Selected flag is stored in an Integer (True becomes -1, False
                ' becomes 0) and converted back for the comparison, so only selected rows pass.
                index_velichina = DataGridView1.Rows(kol_terr).Selected
                If index_velichina = True Then
                    ' Column 0 holds the ID used to find the patient in REG_PERSONA.
                    index_stroki = DataGridView1.Rows(kol_terr).Cells(0).Value

                    '---------------------------------------------------ПОИСК информации по ID 
                    For kol_lpu_persona = 0 To kol_lpu_people - 1
                        ' Every persona row is checked for each selected grid row, so the work
                        ' grows with selected rows times register size. A grid row with no
                        ' matching ID adds nothing and is not counted in n either.
                        kod_lpu_People = Persona.REG_PERSONA.Rows(kol_lpu_persona)("ID")
                        If index_stroki = kod_lpu_People Then
                            SS = Persona.REG_PERSONA.Rows(kol_lpu_persona)("ss").ToString
                            F = Persona.REG_PERSONA.Rows(kol_lpu_persona)("FAM").ToString
                            I = Persona.REG_PERSONA.Rows(kol_lpu_persona)("IM").ToString
                            O = Persona.REG_PERSONA.Rows(kol_lpu_persona)("OT").ToString
                            ADRES = Persona.REG_PERSONA.Rows(kol_lpu_persona)("adres").ToString
                            V_DR = Persona.REG_PERSONA.Rows(kol_lpu_persona)("C_DOC").ToString
                            Series_doc = Persona.REG_PERSONA.Rows(kol_lpu_persona)("SERIA_DOC").ToString
                            Number_DOC = Persona.REG_PERSONA.Rows(kol_lpu_persona)("N_DOC").ToString
                            VIDAN_DOC = Persona.REG_PERSONA.Rows(kol_lpu_persona)("Vidan_DOC").ToString
                            NOMS = Persona.REG_PERSONA.Rows(kol_lpu_persona)("SERIA_OMS").ToString
                            SEROMS = Persona.REG_PERSONA.Rows(kol_lpu_persona)("N_OMS").ToString
                            SMO_NAME = Persona.REG_PERSONA.Rows(kol_lpu_persona)("KOD_SMO").ToString
                            kod_mkb_xml = Persona.REG_PERSONA.Rows(kol_lpu_persona)("KOD_MKB").ToString
                            status = Persona.REG_PERSONA.Rows(kol_lpu_persona)("STATUS").ToString()
                            ' The status text is converted to Integer and DATE_STATUS text to
                            ' Date; non-numeric or unparseable values raise cast errors.
                            i_data = Persona.REG_PERSONA.Rows(kol_lpu_persona)("DATE_STATUS").ToString()
                            '---------------------------------------------------- код мкб
                            MKB_kodmkb.Clear()
                            ' The diagnosis code is looked up through the web service and merged
                            ' into a freshly cleared MKB_kodmkb. An empty result, or an empty
                            ' kod_xml_moskva (a VB string compared with Nothing is equal to ""),
                            ' clears kod_mkb_xml.
                            MKB_kodmkb.Merge(WebServiceMKB.MKB_VIAKODMRD(Trim(kod_mkb_xml)))
                            MKB_ZAPROS = MKB_kodmkb.SPR_MKB.Count
                            If MKB_ZAPROS = 0 Then
                                kod_mkb_xml = Nothing
                            Else
                                Kod_MKB_MOSK = Trim(MKB_kodmkb.SPR_MKB.Rows(0)("kod_xml_moskva").ToString)
                                If Kod_MKB_MOSK = Nothing Then
                                    kod_mkb_xml = Nothing
                                End If
                            End If

                            '--------------------------------------------------- проверка доступа
                            vvod = 11
                            D_RIGHT.Clear()
                            ' The access service is asked about this user category, the patient's
                            ' status and the fixed operation code 11; the answer comes back in the
                            ' first row's REZ column.
                            D_RIGHT.Merge(WebServiceD_RIGHT.CallD_RIGHT(Dopusk.KAT, status, vvod))
                            d_right_rez = D_RIGHT.D_RIGHT.Rows(0)("REZ").ToString()
                            ' REZ 0 means the patient may not be exported: the row is counted in n
                            ' for the confirmation message, and Exit For stops the persona scan,
                            ' moving on to the next grid row.
                            If d_right_rez = 0 Then
                                n = n + 1
                                Exit For
                                '--------------------------------------------------- проверка кодов
                            Else
                                ' Rows.Add() appends an empty row; because the table started
                                ' empty, its index equals the incremented strkod, and the
                                ' following lines fill that row by column name.
                                strkod = strkod + 1
                                Me.DataSet1.Tables(0).Rows.Add()
                                Me.DataSet1.Tables(0).Rows(strkod)("surname") = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("FAM").ToString()) 'фамилия
                                Me.DataSet1.Tables(0).Rows(strkod)("name") = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("IM").ToString()) 'имя
                                Me.DataSet1.Tables(0).Rows(strkod)("patroname") = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("OT").ToString()) 'отчество
                                'ВВод пола
                                Strocheck = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("W").ToString)
                                ' Only the Cyrillic letters М and Ж are mapped to m and f; any
                                ' other value leaves sex unset for this row.
                                Select Case Strocheck
                                    Case "М"
                                        Me.DataSet1.Tables(0).Rows(strkod)("sex") = "m"
                                    Case "Ж"
                                        Me.DataSet1.Tables(0).Rows(strkod)("sex") = "f"
                                End Select
                                'Ввод даты рождения
                                str1 = Persona.REG_PERSONA.Rows(kol_lpu_persona)("DR").ToString()
                                ' The first ten characters of the DR text are kept, e.g.
                                ' "05.03.1950 0:00:00" becomes "05.03.1950"; shorter text throws.
                                str1 = str1.Substring(0, 10)
                                Me.DataSet1.Tables(0).Rows(strkod)("birthdate") = str1
                                ' Series and number are joined with a space and then trimmed as a
                                ' whole, so an empty series leaves just the number.
                                Me.DataSet1.Tables(0).Rows(strkod)("sernum_pol_oms") = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("SERIA_OMS").ToString() & " " & Persona.REG_PERSONA.Rows(kol_lpu_persona)("N_OMS").ToString())
                                Me.DataSet1.Tables(0).Rows(strkod)("address") = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("adres").ToString())
                                'ввод кода документа
                                For kol_record_doc = 0 To kol_record_v_gs - 1
                                    ' The register's document code (KOD) is translated to the
                                    ' export code (KOD_MSK); if several rows match, the last one
                                    ' wins, and with none, id_docum_type stays empty.
                                    strok = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("C_DOC").ToString())
                                    If strok = Trim(Dopusk.DOC.DOC.Rows(kol_record_doc)("KOD").ToString()) Then
                                        kod_doc_xml = Trim(Dopusk.DOC.DOC.Rows(kol_record_doc)("KOD_MSK").ToString())
                                        Me.DataSet1.Tables(0).Rows(strkod)("id_docum_type") = kod_doc_xml 'код документа
                                    End If

                                Next
                                Me.DataSet1.Tables(0).Rows(strkod)("ser_docum") = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("SERIA_DOC").ToString()) 'серия документа
                                Me.DataSet1.Tables(0).Rows(strkod)("num_docum") = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("N_DOC").ToString()) 'номер документа
                                ' Issuer and issue date share one field: the issuer text, a space,
                                ' then the first ten characters of DOC_DATA.
                                Me.DataSet1.Tables(0).Rows(strkod)("issue_docum") = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("Vidan_DOC").ToString()) & " " & Persona.REG_PERSONA.Rows(kol_lpu_persona)("DOC_DATA").ToString().Substring(0, 10) 'документ выдан

                                'ввод кода MКБ
                                strMKB = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("KOD_MKB").ToString())
                                ' The same diagnosis lookup is repeated here, so MKB_kodmkb holds
                                ' this patient's result when id_mkb is read.
                                MKB_kodmkb.Clear()
                                MKB_kodmkb.Merge(WebServiceMKB.MKB_VIAKODMRD(Trim(strMKB)))
                                ' id_mkb is taken from the first row of this lookup, if any.
                                If MKB_kodmkb.SPR_MKB.Rows.Count > 0 Then
                                    Me.DataSet1.Tables(0).Rows(strkod)("id_mkb") = Trim(MKB_kodmkb.SPR_MKB.Rows(0)("kod_xml_moskva").ToString()) 'код диагноза
                                End If
                                ' inst_code is the C_OGRN of the reference row whose trimmed MCOD
                                ' equals the patient's trimmed MCOD; with no match it stays empty.
                                For kol_tlpu = 0 To kol_record_spr_mcods - 1
                                    M_kod_lpu_spr_mcods = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("MCOD").ToString())
                                    mesto_KOD_lpu_Spr_mcods = Dopusk.TLPU.TLPU.Rows(kol_tlpu)("MCOD").ToString()
                                    mesto_KOD_lpu_Spr_mcods = Trim(mesto_KOD_lpu_Spr_mcods)
                                    If M_kod_lpu_spr_mcods = mesto_KOD_lpu_Spr_mcods Then
                                        Me.DataSet1.Tables(0).Rows(strkod)("inst_code") = Dopusk.TLPU.TLPU.Rows(kol_tlpu)("C_OGRN").ToString() 'МО закрепления
                                    End If
                                Next
                                Me.DataSet1.Tables(0).Rows(strkod)("dis_register_1") = Persona.REG_PERSONA.Rows(kol_lpu_persona)("FED") 'не подлежит ДД 1
                                Me.DataSet1.Tables(0).Rows(strkod)("dis_register_2") = Persona.REG_PERSONA.Rows(kol_lpu_persona)("MUN") 'не подлежит ДД 2
                                Me.DataSet1.Tables(0).Rows(strkod)("ins_account_num") = Persona.REG_PERSONA.Rows(kol_lpu_persona)("SS") 'номер л/с ЕНП
                                ' The territory code and, further down, the authority and head
                                ' name all come from the first row of Dopusk.RF, so every exported
                                ' row gets the same values.
                                Me.DataSet1.Tables(0).Rows(strkod)("terr_code") = Dopusk.RF.RF.Rows(0)("OKATOREG") 'территориальный код
                                ' DBNull.ToString gives an empty string, which equals Nothing in
                                ' VB, so both a missing and an empty N_MZSR are written as the
                                ' literal text "null".
                                If Persona.REG_PERSONA.Rows(kol_lpu_persona)("N_MZSR").ToString() = Nothing Then
                                    Me.DataSet1.Tables(0).Rows(strkod)("u_numb_regist_record") = "null"
                                Else : Me.DataSet1.Tables(0).Rows(strkod)("u_numb_regist_record") = Persona.REG_PERSONA.Rows(kol_lpu_persona)("N_MZSR")
                                End If

                                ' Status 12 maps to operation 1 and 22 to operation 2, both with
                                ' "null" exit fields; 32 maps to operation 3 with the status date
                                ' and the attachment organisation's OGRN as exit data. Any other
                                ' status that passed the access check leaves these three fields
                                ' unset.
                                Select Case status
                                    Case 12   'Включение в ДД ранее не осматривался
                                        Me.DataSet1.Tables(0).Rows(strkod)("operation_code_id") = 1
                                        Me.DataSet1.Tables(0).Rows(strkod)("change_date_out") = "null"
                                        Me.DataSet1.Tables(0).Rows(strkod)("inst_code_out") = "null"
                                    Case 22  'Включение в ДД с уменьшением объема обследования
                                        Me.DataSet1.Tables(0).Rows(strkod)("operation_code_id") = 2
                                        Me.DataSet1.Tables(0).Rows(strkod)("change_date_out") = "null"
                                        Me.DataSet1.Tables(0).Rows(strkod)("inst_code_out") = "null"
                                    Case 32  'Исключение из ДД
                                        Me.DataSet1.Tables(0).Rows(strkod)("operation_code_id") = 3
                                        Me.DataSet1.Tables(0).Rows(strkod)("change_date_out") = Persona.REG_PERSONA.Rows(kol_lpu_persona)("DATE_STATUS").ToString().Substring(0, 10)
                                        ' Same MCOD-to-C_OGRN lookup as for inst_code, here
                                        ' filling the exit organisation.
                                        For kol_record_tlpu = 0 To kol_record_spr_mcods - 1
                                            M_kod_lpu_spr_mcods = Trim(Persona.REG_PERSONA.Rows(kol_lpu_persona)("MCOD").ToString())
                                            mesto_KOD_lpu_Spr_mcods = Dopusk.TLPU.TLPU.Rows(kol_record_tlpu)("MCOD").ToString()
                                            mesto_KOD_lpu_Spr_mcods = Trim(mesto_KOD_lpu_Spr_mcods)
                                            If M_kod_lpu_spr_mcods = mesto_KOD_lpu_Spr_mcods Then
                                                Me.DataSet1.Tables(0).Rows(strkod)("inst_code_out") = Dopusk.TLPU.TLPU.Rows(kol_record_tlpu)("C_OGRN").ToString() 'МО закрепления
                                            End If
                                        Next
                                End Select


                                Me.DataSet1.Tables(0).Rows(strkod)("organ_ispoln_vlast_sf") = Trim(Dopusk.RF.RF.Rows(0)("OUZTRF")) 'орган ИВ СФ
                                Me.DataSet1.Tables(0).Rows(strkod)("head_person") = Trim(Dopusk.RF.RF.Rows(0)("RUKOV")) 'ФИО руководителя
                                ' change_datetime uses the stored DATE_STATUS as it was before
                                ' this export; the status is advanced only after confirmation.
                                Me.DataSet1.Tables(0).Rows(strkod)("change_datetime") = Persona.REG_PERSONA.Rows(kol_lpu_persona)("DATE_STATUS").ToString().Substring(0, 10) 'дата препобразования
                                Me.DataSet1.Tables(0).Rows(strkod)("fcomment") = "null"
                                Me.DataSet1.Tables(0).Rows(strkod)("dis_signed") = 1 'признак записи отправлен

                                ' The REG_PERSONA row index is kept so that only exported patients
                                ' get their status advanced later.
                                rows_index.Add(kol_lpu_persona)
                            End If
                        End If

                    Next

                End If
            Next
            ' Nothing was exported (everything refused, or no IDs matched), so no file is offered
            ' and no status changes.
            If strkod = -1 Then
                Me.Cursor = System.Windows.Forms.Cursors.Default
                MsgBox("Ни одна запись не может быть выгружена !", MsgBoxStyle.Critical, "Регистр")
                Exit Sub
            Else
                Me.Cursor = System.Windows.Forms.Cursors.Default
                ' Example: five selected rows, two refused by the access check and three exported,
                ' give strkod = 2, so the message reports 3 and 2.
                MSG = MsgBox("Количество корректных строк для записи в файл = " & strkod + 1 & vbCrLf _
                              & "Количество строк не подлежащих выгрузке = " & n & " -(в файл выводиться не будут)!" & vbCrLf _
                              & "Изменить текущий статус в выгружаемых строках и записать файл?", MsgBoxStyle.OkCancel, "Регистр")

                ' On Cancel, nothing in Persona changes; DataSet1 keeps its rows until the next
                ' export clears it.
                If MSG = DialogResult.OK Then
                    ' The ArrayList holds Integers; each is converted to String by the loop
                    ' variable and back to Integer on the next line.
                    For Each index_massive In rows_index
                        kol_lpu_persona = index_massive
                        kod_stroki = Persona.REG_PERSONA.Rows(kol_lpu_persona)("Status")
                        ' Each exported status moves one step (12 to 13, 22 to 23, 32 to 33), with
                        ' today as the new status date; other statuses are left as they are.
                        Select Case kod_stroki
                            Case 12
                                Persona.REG_PERSONA.Rows(kol_lpu_persona)("Status") = 13
                                Persona.REG_PERSONA.Rows(kol_lpu_persona)("Date_Status") = DateTime.Today
                            Case 22
                                Persona.REG_PERSONA.Rows(kol_lpu_persona)("Status") = 23
                                Persona.REG_PERSONA.Rows(kol_lpu_persona)("Date_Status") = DateTime.Today
                            Case 32
                                Persona.REG_PERSONA.Rows(kol_lpu_persona)("Status") = 33
                                Persona.REG_PERSONA.Rows(kol_lpu_persona)("Date_Status") = DateTime.Today
                        End Select

                    Next
                    ' Ends any pending edit in the binding source so that grid edits and the
                    ' status changes are all part of Persona's pending changes.
                    BindingSource2.EndEdit()
                    ' The statuses go to the web service and are merged back only after the
                    ' file is written.

                    SaveFileDialog1.FileName = "Краснодарский край_" & DateTime.Today & ".xml"
                    ' The suggested file name is a fixed prefix joined with today's date text and
                    ' an .xml extension.
                    Answer = SaveFileDialog1.ShowDialog()
                    If Answer = Windows.Forms.DialogResult.OK Then
                        PATH_export_xml = SaveFileDialog1.FileName
                        ' WriteXml with only a path writes the data rows without the schema.
                        Me.DataSet1.WriteXml(PATH_export_xml)
                        ' The whole Persona dataset is sent and the service's answer merged back;
                        ' AcceptChanges then marks the rows as unchanged so the same edits are not
                        ' treated as pending again.
                        Persona.Merge(WebServicePERSONA.REGPERSONA_UP(Persona))
                        Persona.AcceptChanges()

                    ElseIf Answer = Windows.Forms.DialogResult.Cancel Then
                        ' Cancelling the save dialog reverts the status and date edits, so no file
                        ' is written and the local data matches the server again.
                        Persona.RejectChanges()
                    End If


                End If
            End If


        End If

    End Sub
    ''' <summary>
    ''' Fills the kart.frx card report from the single selected row; unlike the notice report, it
    ''' has no status check.
    ''' </summary>
    Private Sub КарточкаПациентаToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles КарточкаПациентаToolStripMenuItem.Click
        Dim i, j, k As Integer
        Dim kod_doc, SS, doc_naim As String
        Dim stroka_col As Integer = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)
        k = DataGridView1.Rows.Count
        If stroka_col > 1 Then
            MsgBox("Вы выбрали больше одной строки !", MsgBoxStyle.Exclamation, "Регистр")
            Exit Sub
        ElseIf stroka_col = 0 Then
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Регистр")
            Exit Sub
        Else
            If Report1 IsNot Nothing Then Report1.Dispose()
            Report1 = New FastReport.Report
            Report1.Load(Application.StartupPath + "\kart.frx")

            j = DataGridView1.Rows.Count
            For i = 0 To j - 1
                If DataGridView1.Rows(i).Selected Then
                    Me.Cursor = Cursors.WaitCursor
                    Report1.SetParameterValue("FAM", Trim(DataGridView1.Rows(i).Cells(5).Value.ToString()))
                    Report1.SetParameterValue("IM", Trim(DataGridView1.Rows(i).Cells(6).Value.ToString()))
                    Report1.SetParameterValue("OT", Trim(DataGridView1.Rows(i).Cells(7).Value.ToString()))
                    Report1.SetParameterValue("W", Trim(DataGridView1.Rows(i).Cells(8).Value.ToString()))
                    ' Birth date and, further down, the document date keep only their first ten
                    ' characters; shorter text throws.
                    Report1.SetParameterValue("DR", Trim(DataGridView1.Rows(i).Cells(9).Value.ToString()).Substring(0, 10))
                    ' Series and number of the OMS policy come from columns 17 and 18, each
                    ' trimmed and joined by a space.
                    Report1.SetParameterValue("SER_N_POLOMS", Trim(DataGridView1.Rows(i).Cells(17).Value.ToString()) + " " + Trim(DataGridView1.Rows(i).Cells(18).Value.ToString()))
                    Report1.SetParameterValue("RABOTA", Trim(DataGridView1.Rows(i).Cells(29).Value.ToString()))
                    Report1.SetParameterValue("ADRES", Trim(DataGridView1.Rows(i).Cells(10).Value.ToString()))
                    Report1.SetParameterValue("SER_DOC", Trim(DataGridView1.Rows(i).Cells(11).Value.ToString()))
                    Report1.SetParameterValue("N_DOC", Trim(DataGridView1.Rows(i).Cells(12).Value.ToString()))
                    kod_doc = Trim(DataGridView1.Rows(i).Cells(13).Value.ToString)
                    ' Same document name lookup as in the notice handler: the last matching KOD
                    ' wins, and with no match the parameter stays unset.
                    For n = 0 To Dopusk.DOC.DOC.Rows.Count - 1
                        If kod_doc = Dopusk.DOC.DOC.Rows(n)("KOD") Then
                            doc_naim = Dopusk.DOC.DOC.Rows(n)("NAME")
                            Report1.SetParameterValue("doc_naim", doc_naim)
                        End If
                    Next
                    Report1.SetParameterValue("VIDAN_DOC_DATA_VID", Trim(DataGridView1.Rows(i).Cells(14).Value.ToString()) + " " + Trim(DataGridView1.Rows(i).Cells(15).Value.ToString()).Substring(0, 10))
                    Report1.SetParameterValue("MKB", Trim(DataGridView1.Rows(i).Cells(20).Value.ToString()))
                    SS = Trim(DataGridView1.Rows(i).Cells(1).Value.ToString)
                    Report1.SetParameterValue("SS", SS)
                    ' Column 27 is compared with 1 as a number: 1 gives FED "Да" and MUN "Нет",
                    ' any other number gives the reverse, and text that is not numeric raises a
                    ' cast error.
                    If Trim(DataGridView1.Rows(i).Cells(27).Value.ToString) = 1 Then
                        Report1.SetParameterValue("MUN", "Нет")
                        Report1.SetParameterValue("FED", "Да")
                    Else
                        Report1.SetParameterValue("MUN", "Да")
                        Report1.SetParameterValue("FED", "Нет")
                    End If
                    ' N_MZSR is taken from column 4 as shown in the grid, without the "null"
                    ' substitution used in the export.
                    Report1.SetParameterValue("N_MZSR", Trim(DataGridView1.Rows(i).Cells(4).Value.ToString()))

                End If
            Next
            ' The wait cursor set inside the loop is reset before the report is shown.
            Me.Cursor = Cursors.Default
            Report1.Show()
        End If
    End Sub
End Class
