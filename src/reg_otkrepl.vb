''' <summary>
''' Shows the register of detached patients in a grid and lets the user view one patient's details,
''' search the sorted column, attach a patient back to their own organisation and print a report.
''' Load points every web service proxy at Dopusk.URL, clears the Shared datasets and starts
''' BackgroundWorker1 while the modal Pogodite dialog waits. RunWorkerCompleted then closes the
''' dialog and merges the four fetched datasets. The detail and attach actions first copy the
''' selected row's ID into the Shared idp, then open Podrobno_OTKREPL or Prikrepl_fromreestr.
''' Attaching writes REG_PERSONA through REG_PERSONA_OTKREPL_PUT, reloads it, and appends a row to
''' the OTKREPLEN history.
''' </summary>
Public Class reg_otkrepl
    'Объявление веб-сервисов
    Public Shared WebServiceDOPPERSONA As New localhost17.DOP_PERSONA
    Public Shared WebServiceFEDREG As New localhost2.FEDREG
    Public Shared WebServiceTLPU As New localhost3.LPU
    Public Shared WebServiceMKB As New localhost4.MKB
    Public Shared WebServicePERSONA As New localhost7.PERSONA
    Public Shared WebServiceSTATUS As New localhost11.STATUS
    Public Shared WebServiceTVR As New localhost12.TVR
    Public Shared WebServiceOTKREPLEN As New localhost13.OTKREPLEN
    ''' <summary>
    ''' Holds the attach/detach history rows. The attach handler merges fresh server data into it
    ''' without clearing it first.
    ''' </summary>
    Public Shared OTKREPLEN As New localhost13.OTKREPLEN1
    ''' <summary>
    ''' The grid's data source: Load binds BindingSource1 to its REG_PERSONA table.
    ''' </summary>
    Public Shared OTKREPLPERSONA As New localhost17.REG_PERSONA_OTKREPL1
    Public Shared Persona As New localhost7.REGPERSONA1
    Public Shared TLPU As New localhost3.TLPU1
    Public Shared MONAME As New localhost5.MO_VIAKODMO1
    Public Shared STATUS As New localhost11.STATUS1
    Public Shared TVR_VIA_LPU As New localhost12.TVR_VIAMCOD1
    Public Shared MKB_VIA_NOZOLOG As New localhost4.MKB_VIANOZOLOG1

    ''' <summary>
    ''' The ID taken from the first cell of the selected grid row, set just before a dialog is
    ''' shown.
    ''' </summary>
    Public Shared idp As Integer

    Public Shared LPU_Name As String
    Public Shared MO_Name_fakt As String

    ''' <summary>
    ''' Re-enables the Form1 menu item that opens this form. Button1 does the same before closing.
    ''' </summary>
    Private Sub reg_otkrepl_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.ОткрепленныеПациентыToolStripMenuItem.Enabled = True
    End Sub

    Private Sub reg_otkrepl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Определение свойств веб-методов
        WebServiceTLPU.Credentials() = System.Net.CredentialCache.DefaultCredentials
        WebServiceTLPU.Url = Dopusk.URL + "LPU.asmx"

        WebServiceFEDREG.Credentials() = System.Net.CredentialCache.DefaultCredentials
        WebServiceFEDREG.Url = Dopusk.URL + "FEDREG.asmx"

        WebServicePERSONA.Credentials() = System.Net.CredentialCache.DefaultCredentials
        WebServicePERSONA.Url = Dopusk.URL + "PERSONA.asmx"

        WebServiceMKB.Credentials() = System.Net.CredentialCache.DefaultCredentials
        WebServiceMKB.Url = Dopusk.URL + "MKB.asmx"

        WebServiceTVR.Credentials() = System.Net.CredentialCache.DefaultCredentials
        WebServiceTVR.Url = Dopusk.URL + "TVR.asmx"

        WebServiceSTATUS.Credentials() = System.Net.CredentialCache.DefaultCredentials
        WebServiceSTATUS.Url = Dopusk.URL + "STATUS.asmx"

        WebServiceDOPPERSONA.Credentials() = System.Net.CredentialCache.DefaultCredentials
        WebServiceDOPPERSONA.Url = Dopusk.URL + "DOP_PERSONA.asmx"

        WebServiceOTKREPLEN.Credentials() = System.Net.CredentialCache.DefaultCredentials
        WebServiceOTKREPLEN.Url = Dopusk.URL + "OTKREPLEN.asmx"

        ' The datasets are Shared, so they are cleared before merging. Otherwise rows from an
        ' earlier opening of the form would stay alongside the new ones.
        Cursor = Cursors.WaitCursor
        OTKREPLPERSONA.Clear()
        TLPU.Clear()
        STATUS.Clear()
        TVR_VIA_LPU.Clear()
        BindingSource1.DataSource = OTKREPLPERSONA
        BindingSource1.DataMember = "REG_PERSONA"
        ' ShowDialog blocks Load until Pogodite closes, either by RunWorkerCompleted or by the
        ' user. A Cancel result only sets CancellationPending, which DoWork reads after all its
        ' calls have returned.
        BackgroundWorker1.RunWorkerAsync()
        Dim r As DialogResult = Pogodite.ShowDialog
        If r = Windows.Forms.DialogResult.Cancel Then
            BackgroundWorker1.CancelAsync()
            Pogodite.Close()
        End If
        Cursor = Cursors.Default

        ' Only KAT 3 shows the attach menu item. Any value outside 0–4 leaves its visibility as
        ' the designer set it.
        Select Case Dopusk.KAT
            Case 0
                ПрикрепитьToolStripMenuItem.Visible = False
            Case 1
                ПрикрепитьToolStripMenuItem.Visible = False
            Case 2
                ПрикрепитьToolStripMenuItem.Visible = False
            Case 3
                ПрикрепитьToolStripMenuItem.Visible = True
            Case 4
                ПрикрепитьToolStripMenuItem.Visible = False
        End Select
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Runs on the worker thread and only calls the services. RunWorkerCompleted merges their
        ' answers into the Shared datasets that the grid is bound to.
        Dim res() As System.Data.DataSet = {WebServiceDOPPERSONA.REG_PERSONA_OTKREPL_GET, WebServiceTLPU.TLPU, WebServiceSTATUS.CallSTATUS, WebServiceTVR.CallTVR(Dopusk.MCOD)}
        ' This check comes after the calls have finished, so a cancel discards results that were
        ' already fetched.
        If BackgroundWorker1.CancellationPending Then
            e.Cancel = True
            Exit Sub
        End If
        e.Result = res
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Closing the wait dialog here ends the ShowDialog call that Load is blocked on.
        Pogodite.Close()
        ' An exception from any of the four service calls arrives here as e.Error, and nothing is
        ' merged.
        If e.Error IsNot Nothing Then
            MsgBox("Ошибка загрузки данных: " + e.Error.Message, MsgBoxStyle.Critical, "Регистр")
        ElseIf Not e.Cancelled Then
            Dim res() As System.Data.DataSet = e.Result
            ' Merging on the UI thread updates the bound grid. Doing this in DoWork would touch
            ' bound data from the worker thread.
            OTKREPLPERSONA.Merge(res(0))
            TLPU.Merge(res(1))
            STATUS.Merge(res(2))
            TVR_VIA_LPU.Merge(res(3))
        End If
    End Sub

    Private Sub ПодробноToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПодробноToolStripMenuItem.Click
        Dim z, n As Integer
        ' GetRowCount counts selected rows. The branches accept exactly one, and the loop then
        ' finds it by index.
        z = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)
        n = DataGridView1.Rows.Count

        If z > 1 Then '!!!---!!! Пользователь выбрал больше, чем одну строку !!!---!!!
            MsgBox("Вы выбрали больше одной строки !", MsgBoxStyle.Exclamation, "Регистр")
            Exit Sub
        ElseIf z = 0 Then '!!!---!!! Пользователь не выбрал ни одну строку !!!---!!!
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Регистр")
            Exit Sub
        ElseIf z = 1 Then '!!!---!!! Пользователь выбрал одну строку из таблицы !!!---!!!
            For i As Integer = 0 To n - 1
                If DataGridView1.Rows(i).Selected = True Then
                    ' Cells(0) is read as the patient ID and converted to Integer on assignment.
                    idp = DataGridView1.Rows(i).Cells(0).Value
                    Exit For
                End If
            Next
            Podrobno_OTKREPL.ShowDialog()
        End If
    End Sub

    Private Sub ПоискToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПоискToolStripMenuItem.Click
        Dim dl As New Find
        Dim ret As DialogResult
        Dim i As Integer
        Dim datapr, tip As String
        ret = dl.ShowDialog
        If ret = DialogResult.OK Then
            Dim str As String
            Dim ind_col_sort As Integer
            ' The search column is the one the grid is sorted by. Without a sort there is no
            ' column to search, so the handler stops.
            If DataGridView1.SortedColumn Is Nothing Then
                MsgBox("Отсортируйте таблицу по колонке, в которой нужно искать !", MsgBoxStyle.Exclamation, "Поиск")
                Exit Sub
            End If
            ' From here on, any runtime error, such as a search text that cannot convert to the
            ' column's type, jumps to e10.
            On Error GoTo e10
            ' With a search text that does not fit the column's type, execution jumps to e10.
            ind_col_sort = DataGridView1.SortedColumn.Index
            datapr = DataGridView1.Columns(ind_col_sort).DataPropertyName
            ' BindingSource1.Find searches the bound data by the column's DataPropertyName. The
            ' grid shows the same sorted list, so the returned index is also the grid row index;
            ' -1 means no match.
            i = BindingSource1.Find(datapr, Find.str_find)
            If i <> -1 Then
                BindingSource1.Position = i
                DataGridView1.Rows(i).Selected = True
            Else
                GoTo e11
            End If
            Exit Sub
e10:
            ' Only the ID and DR columns get a readable name. For any other column the message
            ' shows none.
            Select Case datapr
                Case "ID"
                    tip = "ID"
                Case "DR"
                    tip = "Дата рождения"
            End Select
            MsgBox("Не верный тип данных для поиска по колонке - " + tip + " !" + vbCrLf + Err.Description, MsgBoxStyle.Critical, "Поиск")
            Exit Sub
e11: '---!!! При поиске запись не найдена !!!---
            MsgBox("Заданный параметр не найден !", MsgBoxStyle.Exclamation, "Поиск")
            Exit Sub
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.ОткрепленныеПациентыToolStripMenuItem.Enabled = True
        Me.Close()
    End Sub

    Private Sub ПрикрепитьToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПрикрепитьToolStripMenuItem.Click
        Dim z, n, i, t, n2, t1, f, status_vibni As Integer
        Dim date_vibni As Date
        Dim r1, r_otkrepl As System.Data.DataRow
        Dim st As Stack
        Dim n3 As Integer
        z = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)
        n = DataGridView1.Rows.Count
        If z > 1 Then '!!!---!!! Пользователь выбрал больше, чем одну строку !!!---!!!
            MsgBox("Вы выбрали больше одной строки !", MsgBoxStyle.Exclamation, "Регистр")
            Exit Sub
        ElseIf z = 0 Then '!!!---!!! Пользователь не выбрал ни одну строку !!!---!!!
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Регистр")
            Exit Sub
        ElseIf z = 1 Then '!!!---!!! Пользователь выбрал одну строку из таблицы !!!---!!!
            ' запрос на прикрепление
            For i = 0 To n - 1
                If DataGridView1.Rows(i).Selected = True Then
                    idp = DataGridView1.Rows(i).Cells(0).Value
                    Exit For
                End If
            Next
            Dim r2 As DialogResult = Prikrepl_fromreestr.ShowDialog()
            If r2 = Windows.Forms.DialogResult.OK Then
                'проверка на повторное прикрепление
                n3 = OTKREPLPERSONA.REG_PERSONA.Rows.Count
                If n3 = 0 Then
                    f = 0
                Else
                    f = OTKREPLPERSONA.REG_PERSONA.Rows(n3 - 1).Item("ID")
                End If
                r1 = OTKREPLPERSONA.REG_PERSONA.NewRow
                st = New Stack


                '---!!! Выздоровление прикрепления
                '-----------------------------------------------------------------------
                If Prikrepl_fromreestr.mcod = Dopusk.MCOD Then
                    For j As Integer = 0 To n3 - 1
                        If (idp = OTKREPLPERSONA.REG_PERSONA.Rows(j).Item("ID")) Then


                            ' The server's history is merged into the Shared OTKREPLEN, so earlier
                            ' rows stay and matching keys are updated.
                            OTKREPLEN.Merge(WebServiceOTKREPLEN.OTKREPLEN_GET)
                            n2 = OTKREPLEN.OTKREPLEN.Rows.Count
                            For t1 = 0 To n2 - 1
                                ' Every history ID for this patient is pushed in table order, so
                                ' Pop returns the last one. For example, IDs 4, 9 and 15 are
                                ' pushed and 15 is popped.
                                If (idp = OTKREPLEN.OTKREPLEN.Rows(t1).Item("ID_PACIENT")) Then
                                    t = OTKREPLEN.OTKREPLEN.Rows(t1).Item("ID")
                                    st.Push(t)
                                End If
                            Next

                            t = st.Pop 'получаем последнее открепление пациента
                            For t1 = 0 To n2 - 1
                                ' Finds the popped record to read the status and status date it
                                ' saved. The ID is pushed back so the stack still holds it.
                                If t = OTKREPLEN.OTKREPLEN.Rows(t1).Item("ID") Then
                                    status_vibni = OTKREPLEN.OTKREPLEN.Rows(t1).Item("STATUS_H")
                                    date_vibni = OTKREPLEN.OTKREPLEN.Rows(t1).Item("DATE_STATUS_H")
                                    st.Push(t)
                                End If
                            Next


                            ' Restores the status the patient had before detachment and resets
                            ' STATUS_PRIKAZ to 0.
                            OTKREPLPERSONA.REG_PERSONA.Rows(j).Item("status") = status_vibni
                            OTKREPLPERSONA.REG_PERSONA.Rows(j).Item("DATE_status") = date_vibni

                            OTKREPLPERSONA.REG_PERSONA.Rows(j).Item("STATUS_PRIKAZ") = 0

                            ' PUT sends the whole dataset, and its answer is merged. The dataset
                            ' is then cleared and re-read with GET, so the grid shows what the
                            ' server stored.
                            OTKREPLPERSONA.Merge(WebServiceDOPPERSONA.REG_PERSONA_OTKREPL_PUT(OTKREPLPERSONA))  'переписываем данные       
                            OTKREPLPERSONA.Clear()
                            OTKREPLPERSONA.Merge(WebServiceDOPPERSONA.REG_PERSONA_OTKREPL_GET)  'загружаем их из базы в таблицу   
                            MsgBox("Пациент успешно прикреплен к Вашему ЛПУ!" & vbCrLf & " Статус установлен в состояние до открепления пациента!", MsgBoxStyle.Information, "Регистр")
                            ' Skips building and adding r1. Only the history row at msg is
                            ' written.
                            GoTo msg
                        End If
                    Next
                Else
                    ' Gives the new row the next ID after the last row's ID.
                    r1.Item("ID") = f + 1 'определение нового самого большого подключения
                End If
                '-----------------------------------------------------------------------

                For j As Integer = 0 To n3 - 1
                    ' Each existing row with the patient's ID gets STATUS_PRIKAZ 0 and is saved
                    ' and reloaded, one round trip per match.
                    If (idp = OTKREPLPERSONA.REG_PERSONA.Rows(j).Item("ID")) Then

                        OTKREPLPERSONA.REG_PERSONA.Rows(j).Item("STATUS_PRIKAZ") = 0
                        OTKREPLPERSONA.Merge(WebServiceDOPPERSONA.REG_PERSONA_OTKREPL_PUT(OTKREPLPERSONA))  'переписываем данные       
                        OTKREPLPERSONA.Clear()
                        OTKREPLPERSONA.Merge(WebServiceDOPPERSONA.REG_PERSONA_OTKREPL_GET)  'загружаем их из базы в таблицу  
                    End If
                Next
                ' Fetches the history again to find the patient's latest detachment for the new
                ' row's status.
                OTKREPLEN.Merge(WebServiceOTKREPLEN.OTKREPLEN_GET)
                n2 = OTKREPLEN.OTKREPLEN.Rows.Count
                For t1 = 0 To n2 - 1
                    If (idp = OTKREPLEN.OTKREPLEN.Rows(t1).Item("ID_PACIENT")) Then
                        t = OTKREPLEN.OTKREPLEN.Rows(t1).Item("ID")
                        st.Push(t)
                    End If
                Next

                t = st.Pop 'получаем последнее открепление пациента
                ' The r1 fields are written on every pass of this loop. status_vibni and
                ' date_vibni keep their values once the matching record is found, so after the
                ' loop r1 holds that record's status and date.
                For t1 = 0 To n2 - 1
                    If t = OTKREPLEN.OTKREPLEN.Rows(t1).Item("ID") Then
                        status_vibni = OTKREPLEN.OTKREPLEN.Rows(t1).Item("STATUS_H")
                        date_vibni = OTKREPLEN.OTKREPLEN.Rows(t1).Item("DATE_STATUS_H")
                        st.Push(t)
                    End If

                    r1.Item("SS") = Prikrepl_fromreestr.ss
                    r1.Item("N_NAPR") = Prikrepl_fromreestr.N_NAPR
                    r1.Item("DATE_NAPR") = Prikrepl_fromreestr.DATE_NAPR
                    r1.Item("N_MZSR") = Prikrepl_fromreestr.N_mzsr1
                    r1.Item("FAM") = Prikrepl_fromreestr.FAM
                    r1.Item("IM") = Prikrepl_fromreestr.IM
                    r1.Item("OT") = Prikrepl_fromreestr.OT
                    r1.Item("W") = Prikrepl_fromreestr.w
                    r1.Item("DR") = Prikrepl_fromreestr.DR
                    r1.Item("ADRES") = Prikrepl_fromreestr.ADRES
                    r1.Item("SERIA_DOC") = Prikrepl_fromreestr.SERIA_DOC
                    r1.Item("N_DOC") = Prikrepl_fromreestr.N_DOC
                    r1.Item("C_DOC") = Prikrepl_fromreestr.C_DOC
                    r1.Item("VIDAN_DOC") = Prikrepl_fromreestr.VIDAN_DOC
                    r1.Item("DOC_DATA") = Prikrepl_fromreestr.DOC_DATA
                    r1.Item("MO") = Dopusk.MO
                    r1.Item("SERIA_OMS") = Prikrepl_fromreestr.SERIA_OMS
                    r1.Item("N_OMS") = Prikrepl_fromreestr.N_OMS
                    r1.Item("KOD_SMO") = Prikrepl_fromreestr.KOD_SMO
                    r1.Item("KOD_MKB") = Prikrepl_fromreestr.KOD_MKB
                    r1.Item("KOD_NOZOLOG") = Prikrepl_fromreestr.KOD_NOZOLOG
                    r1.Item("MCOD") = Dopusk.MCOD
                    r1.Item("PCOD") = Prikrepl_fromreestr.PCOD_prikrepl
                    r1.Item("FED") = Prikrepl_fromreestr.FED
                    r1.Item("MUN") = Prikrepl_fromreestr.MUN
                    r1.Item("RABOTA") = Prikrepl_fromreestr.RABOTA
                    r1.Item("OBOSN") = Prikrepl_fromreestr.OBOSN
                    r1.Item("STANDART") = Prikrepl_fromreestr.Standart1
                    r1.Item("PLAN_LECH") = Prikrepl_fromreestr.Plan_lech
                    r1.Item("STATUS_PRIKAZ") = 0
                    r1.Item("STATUS") = status_vibni
                    r1.Item("DATE_STATUS") = date_vibni


                Next

                ' The new row is added locally, saved through PUT, and then the table is reloaded
                ' from the server.
                OTKREPLPERSONA.REG_PERSONA.Rows.Add(r1)

                OTKREPLPERSONA.Merge(WebServiceDOPPERSONA.REG_PERSONA_OTKREPL_PUT(OTKREPLPERSONA))  'переписываем данные       
                OTKREPLPERSONA.Clear()
                OTKREPLPERSONA.Merge(WebServiceDOPPERSONA.REG_PERSONA_OTKREPL_GET)  'загружаем их из базы в таблицу 
                MsgBox("Пациент успешно прикреплен к Вашему ЛПУ!" & vbCrLf & " Статус установлен в состояние до открепления пациента!", MsgBoxStyle.Information, "Регистр")
' Both attach paths meet here to append a history row. Its ID is the last history row's ID plus
' one, for example 0 + 1 = 1 when the table is empty.
msg:
                t1 = OTKREPLEN.OTKREPLEN.Rows.Count
                If t1 = 0 Then
                    t = 0
                Else
                    t = OTKREPLEN.OTKREPLEN.Rows(t1 - 1).Item("ID")
                End If
                r_otkrepl = OTKREPLEN.OTKREPLEN.NewRow
                ' The receiving organisation is the user's MCOD and the date is today. The status
                ' fields repeat what was restored above.
                r_otkrepl.Item("MCOD_FROM") = 0
                r_otkrepl.Item("MCOD_PRIEM") = Dopusk.MCOD
                r_otkrepl.Item("DATE_PRIEM") = Date.Today.Date
                r_otkrepl.Item("ID_PACIENT") = idp
                r_otkrepl.Item("ID") = t + 1
                r_otkrepl.Item("STATUS_H") = status_vibni
                r_otkrepl.Item("DATE_STATUS_H") = date_vibni
                OTKREPLEN.OTKREPLEN.Rows.Add(r_otkrepl)
                ' After the update result is merged, AcceptChanges marks the added row as
                ' unchanged, so a later OTKREPLEN_UP does not send it again as new.
                OTKREPLEN.Merge(WebServiceOTKREPLEN.OTKREPLEN_UP(OTKREPLEN))    ' сохраняем открепление в таблице открепления
                OTKREPLEN.AcceptChanges()
                Cursor = Cursors.Default
            End If
        End If
    End Sub

    Private Sub РеестрОткрепленныхПациентовToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles РеестрОткрепленныхПациентовToolStripMenuItem.Click
        ' A previous report is disposed first, so each click builds a fresh FastReport instance
        ' from otkreplen.frx in the application folder.
        If Report1 IsNot Nothing Then Report1.Dispose()
        Report1 = New FastReport.Report
        Report1.Load(Application.StartupPath & "\otkreplen.frx")
        ' The current REG_PERSONA data is registered under the name "persona", the name the report
        ' template uses to find it.
        Report1.RegisterData(OTKREPLPERSONA, "persona")
        Report1.Show()
    End Sub
End Class
