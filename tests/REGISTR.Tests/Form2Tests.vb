' The working register (Form2, "Регистр рабочий") as Form1 opens it, against the stub server.
Public Class Form2Tests

    ''' <summary>
    ''' xUnit builds a fresh instance for each Fact, so this runs before every test. It points
    ''' REGISTR.Dopusk.URL at REGISTR_URL when that variable is set, and otherwise leaves the
    ''' configured URL as it is.
    ''' </summary>
    Public Sub New()
        UseTestServer()
    End Sub

    ''' <summary>Signs in and opens the register from Form1's menu; the load closes its own wait dialog.</summary>
    Friend Shared Function Otkryt(login As String) As REGISTR.Form2
        ' Sign-in comes first because what the register shows depends on the user: lpu sees clinic
        ' 10001, uprav sees everything, and mlpu sees MO 1. The menu click runs without replies,
        ' so no dialog may stay open after the load.
        SignIn(login)
        Return Dialogs.Otkryt(Of REGISTR.Form2)(Glavnaya.РегистрТекущийToolStripMenuItem)
    End Function

    ''' <summary>The server's PERSONA service, to see what it holds and to set up patients.</summary>
    Friend Shared Function Server() As REGISTR.localhost7.PERSONA
        ' The service name is appended with no separator, so Dopusk.URL must end in one. Each call
        ' builds a new proxy, and no state is kept between calls.
        Return New REGISTR.localhost7.PERSONA With {.Url = REGISTR.Dopusk.URL & "PERSONA.asmx"}
    End Function

    Friend Shared Function NaServere(id As Long) As REGISTR.localhost7.REGPERSONA1.REG_PERSONARow
        ' This fetches the whole register afresh on each call. FindByID gives Nothing when the ID
        ' is absent, and the delete test asserts exactly that.
        Return Server().REGPERSONA_GET().REG_PERSONA.FindByID(id)
    End Function

    ''' <summary>Puts patient id in this status on the server.</summary>
    Friend Shared Sub Status(id As Long, st As Integer)
        Dim ds = Server().REGPERSONA_GET()
        ds.REG_PERSONA.FindByID(id).STATUS = st
        Server().REGPERSONA_UP(ds)
    End Sub

    ''' <summary>A new fresh referral (status 11) of clinic 10001 on the server; its ID.</summary>
    Friend Shared Function NovyPacient(fam As String) As Long
        ' The test leaves ID unset. MCOD 10001 puts the row in the lpu user's view, and status 11
        ' makes it a fresh referral.
        Dim ds As New REGISTR.localhost7.REGPERSONA1
        Dim r = ds.REG_PERSONA.NewREG_PERSONARow()
        r.FAM = fam : r.IM = "Тест" : r.OT = "Тестович" : r.W = "М" : r.DR = #1/2/1980#
        r.SS = "999-999-999 99" : r.MCOD = "10001" : r.MO = "1" : r.STATUS = 11 : r.DATE_STATUS = Today
        r.KOD_MKB = "G35" : r.N_NAPR = 99
        ds.REG_PERSONA.AddREG_PERSONARow(r)
        ' The new ID is read from the reply: the first REG_PERSONA row that REGPERSONA_UP returns,
        ' not a row of ds.
        Return Server().REGPERSONA_UP(ds).REG_PERSONA(0).ID
    End Function

    Friend Shared Function Stroka(f As REGISTR.Form2, id As Long) As DataGridViewRow
        ' Cell 0 is matched as the ID. The result is Nothing when the grid does not show the
        ' patient, which the refresh and delete tests rely on.
        Return f.DataGridView1.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CLng(r.Cells(0).Value) = id)
    End Function

    ''' <summary>Selects patient id alone, as a click on the row does.</summary>
    Friend Shared Sub Vybrat(f As REGISTR.Form2, id As Long)
        Dim row = Stroka(f, id)
        ' CurrentCell is set first, so the grid's current row moves to the patient. ClearSelection
        ' then drops whatever was selected, and only this row is marked. An ID the grid does not
        ' show fails here with a null reference.
        f.DataGridView1.CurrentCell = row.Cells(0)
        f.DataGridView1.ClearSelection()
        row.Selected = True
    End Sub

    ''' <summary>The back colour of the ID cell, as text (this project has no System.Drawing).</summary>
    Private Shared Function Cvet(f As REGISTR.Form2, id As Long) As String
        ' The style goes through CObj, so BackColor is late-bound and needs no System.Drawing
        ' reference. Color.ToString gives text such as "Color [LightPink]", and an unset colour
        ' gives "Color [Empty]".
        Return CObj(Stroka(f, id).Cells(0).Style).BackColor.ToString()
    End Function

    <Fact>
    Public Sub OpensAsMdiChildAndItsMenuItemWaitsUntilItCloses()
        Dim f = Otkryt("lpu")
        Assert.Same(Glavnaya, f.MdiParent)
        ' The menu item stays disabled while Form2 is open, so a second copy of the register
        ' cannot be opened.
        Assert.False(Glavnaya.РегистрТекущийToolStripMenuItem.Enabled)
        f.Close()
        Assert.True(Glavnaya.РегистрТекущийToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub ClinicSeesItsPatientsAndTheHistoryOfTheSelectedOne()
        Dim f = Otkryt("lpu")
        ' Close sits in Finally because a Form2 left open would make the next Otkryt's Single()
        ' find two forms.
        Try
            ' The expected count comes from the server's per-clinic call, so the test follows
            ' whatever the seed data holds. Column 25 holds MCOD.
            Dim own = Server().REGPERSONA_MCOD("10001").REG_PERSONA
            Assert.Equal(own.Count, f.DataGridView1.Rows.Count)
            Assert.All(f.DataGridView1.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.Equal("10001", r.Cells(25).Value))
            ' Moving the binding position by the grid index of patient 4 makes the history grid
            ' show that patient. The seed gives patient 4 two history rows, as the details test
            ' also expects.
            f.BindingSource2.Position = f.DataGridView1.Rows.IndexOf(Stroka(f, 4))
            Assert.Equal(2, f.DataGridView2.Rows.Count)
            ' TVR_VIA_LPU is a shared field of Form2, so the load must have filled it with the
            ' clinic's units.
            Assert.NotEmpty(REGISTR.Form2.TVR_VIA_LPU.TLPU)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub HeadOfficeSeesTheWholeRegisterAndAnMoItsOwnPatients()
        Dim f = Otkryt("uprav")
        Assert.Equal(Server().REGPERSONA_GET().REG_PERSONA.Count, f.DataGridView1.Rows.Count)
        f.Close()
        f = Otkryt("mlpu")
        Assert.Equal(Server().REGPERSONA_MO("1").REG_PERSONA.Count, f.DataGridView1.Rows.Count)
        ' Column 16 holds MO. The next assertion shows that MO 1 covers more than one clinic
        ' (10002 as well as 10001).
        Assert.All(f.DataGridView1.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.Equal("1", r.Cells(16).Value))
        Assert.Contains(f.DataGridView1.Rows.Cast(Of DataGridViewRow)(), Function(r) r.Cells(25).Value = "10002")
        f.Close()
    End Sub

    <Fact>
    Public Sub RefreshShowsWhatTheServerNowHolds()
        Dim f = Otkryt("lpu")
        Dim id = NovyPacient("Обновленный")
        Try
            ' A patient added on the server after the load stays out of the grid until a refresh.
            Assert.Null(Stroka(f, id))
            ' Button1 is made visible first, because PerformClick does nothing on a button that
            ' cannot be selected.
            f.Button1.Visible = True
            f.Button1.PerformClick()
            Assert.Equal("Обновленный", Stroka(f, id).Cells(5).Value)
        Finally
            ' The cleanup deletes the patient on the server, so later tests that count clinic
            ' 10001's rows do not see it.
            Dim ds = Server().REGPERSONA_GET()
            ds.REG_PERSONA.FindByID(id).Delete()
            Server().REGPERSONA_UP(ds)
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SearchMovesToThePatientInTheSortedColumnOrSaysNothingMatches()
        Dim f = Otkryt("lpu")
        Try
            ' Column 5 holds the surname. The search runs over the sorted view, so the match must
            ' be found there.
            f.DataGridView1.Sort(f.DataGridView1.Columns(5), System.ComponentModel.ListSortDirection.Ascending)
            ' This local shadows Dialogs.Iskat, which is why the reply is qualified with the
            ' module name.
            Dim Iskat = Function(text As String) Dialogs.Answer(Sub() f.ПоискToolStripMenuItem.PerformClick(), Dialogs.Iskat(text))
            ' An empty result means no message box opened, so the search found a match.
            Assert.Equal("", Iskat("Кузнецова"))
            Dim selected = f.DataGridView1.SelectedRows.Cast(Of DataGridViewRow)().Single()
            Assert.Equal("Кузнецова", selected.Cells(5).Value)
            ' The binding position and the selected grid row must agree after the sort, or other
            ' commands would act on a different patient.
            Assert.Equal(f.BindingSource2.Position, selected.Index)
            Assert.Contains("не найден", Iskat("Нетакого"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DetailsShowTheChosenPatientWithItsHistoryEachTime()
        Dim f = Otkryt("lpu")
        Try
            ' Two patients in turn check that the details window is rebuilt for each one rather
            ' than keeping the first. A hidden history grid counts as 0 rows.
            For Each id In {4L, 1L}
                Vybrat(f, id)
                Dim fam As String = Nothing, history As Integer = -1
                Dialogs.Answer(Sub() f.ПодробноToolStripMenuItem.PerformClick(),
                    New Action(Of Form)(Sub(d)
                                            Dim p = CType(d, REGISTR.Podrobno)
                                            ' Column 0 of the details grid holds field names and
                                            ' column 1 their values. First throws if there is no
                                            ' FAM row.
                                            fam = p.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value = "FAM").Cells(1).Value
                                            history = If(p.DataGridView2.Visible, p.DataGridView2.Rows.Count, 0)
                                            d.DialogResult = DialogResult.Cancel
                                        End Sub))
                Assert.Equal(NaServere(id).FAM, fam)
                Assert.Equal(If(id = 4, 2, 0), history)
            Next
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CheckColoursUnmappedDiagnosisPinkAndEmptyRequiredFieldsCoral()
        Dim f = Otkryt("lpu")
        Try
            ' Each colour is read from the ID cell's style, set by the check for each row.
            f.ПровекаНезаполненныеОбязательныеПоляToolStripMenuItem.PerformClick()
            Assert.Equal("Color [LightPink]", Cvet(f, 4))   ' E75.2: no KOD_XML_MOSKVA
            Assert.Equal("Color [LightCoral]", Cvet(f, 6))  ' no address, document, policy
            ' Patient 1 has a mapped diagnosis and all required fields filled, so its style colour
            ' stays unset.
            Assert.Equal("Color [Empty]", Cvet(f, 1))
        Finally
            f.Close()
        End Try
    End Sub
    <Fact>
    Public Sub ReferralGoesToTheServerWithTheNextNumberAndCancelDropsIt()
        Dim f = Otkryt("lpu")
        ' This snapshot is taken before the referral. lastNumber is the N_NAPR of the row with the
        ' highest ID, not the largest number.
        Dim own = Server().REGPERSONA_MCOD("10001").REG_PERSONA.Cast(Of REGISTR.localhost7.REGPERSONA_MCOD1.REG_PERSONARow)()
        Dim before = own.Count, lastNumber = own.OrderBy(Function(r) r.ID).Last().N_NAPR
        Try
            Dim proposed As String = Nothing
            Dialogs.Answer(Sub() f.ToolStripButton1.PerformClick(),
                New Action(Of Form)(Sub(d)
                                        Dim n = CType(d, REGISTR.Napr_vkl)
                                        ' This is the number the dialog proposes, read before
                                        ' pressing Button1.
                                        proposed = n.MaskedTextBox1.Text
                                        n.TextBox1.Text = "Новикова" : n.TextBox2.Text = "Вера" : n.TextBox3.Text = "Петровна"
                                        n.ComboBox1.SelectedItem = "Ж"
                                        n.MaskedTextBox2.Text = "321-654-987 00"
                                        n.TextBox4.Text = "0399" : n.MaskedTextBox3.Text = "202020" : n.TextBox6.Text = "ОВД"
                                        n.TextBox7.Text = "г. Краснодар, ул. Мира, 1" : n.TextBox8.Text = "не работает"
                                        n.TextBox10.Text = "23" : n.MaskedTextBox4.Text = "230000000000099"
                                        n.ComboBox6.SelectedValue = "6"
                                        n.RichTextBox1.Text = "Диагноз подтвержден"
                                        n.Button1.PerformClick()
                                    End Sub))
            ' Single throws if more than one Новикова exists. The Finally block removes them all,
            ' so repeated runs start clean.
            Dim mine = Server().REGPERSONA_MCOD("10001").REG_PERSONA.Cast(Of REGISTR.localhost7.REGPERSONA_MCOD1.REG_PERSONARow)().Single(Function(r) r.FAM = "Новикова")
            Assert.Equal(before + 1, f.DataGridView1.Rows.Count)
            Assert.Equal(CLng(proposed), mine.N_NAPR)
            ' The proposal is the last referral's number plus one: a last row numbered 7 gives 8.
            Assert.Equal(lastNumber + 1, CLng(proposed))
            Assert.Equal(11, mine.STATUS)
            Assert.Equal("10001", mine.MCOD)
            Assert.Equal("Ж", mine.W)
            ' The reply set neither KOD_MKB nor FED, so both came from the dialog or the form.
            Assert.Equal("G35", mine.KOD_MKB)
            Assert.Equal(1, mine.FED)

            Dialogs.Answer(Sub() f.ToolStripButton1.PerformClick(), DialogResult.Cancel)
            ' A Cancel reply closes the dialog and adds nothing, locally or on the server.
            Assert.Equal(before + 1, f.BindingSource2.Count)
            Assert.Equal(before + 1, f.DataGridView1.Rows.Count)
            Dim otmena = New Action(Of Form)(Sub(d)
                                                 proposed = CType(d, REGISTR.Napr_vkl).MaskedTextBox1.Text
                                                 d.DialogResult = DialogResult.Cancel
                                             End Sub)
            Dialogs.Answer(Sub() f.ToolStripButton1.PerformClick(), otmena)
            ' A cancelled dialog uses up no number: the next proposal is the saved referral's
            ' number plus one.
            Assert.Equal(mine.N_NAPR + 1, CLng(proposed))
            Assert.Equal(before + 1, Server().REGPERSONA_MCOD("10001").REG_PERSONA.Count)

            REGISTR.Form2.Persona.Clear()   ' a clinic with no patients yet: the first referral is number 1
            ' Only the form's shared Persona DataSet was cleared, not the server. So the proposal
            ' is computed from the rows the client holds.
            Dialogs.Answer(Sub() f.ToolStripButton1.PerformClick(), otmena)
            Assert.Equal(1, CLng(proposed))
        Finally
            Dim ds = Server().REGPERSONA_GET()
            ' The matches are listed before any Delete, so the row collection is not walked while
            ' rows change state.
            For Each r In ds.REG_PERSONA.Cast(Of REGISTR.localhost7.REGPERSONA1.REG_PERSONARow)().Where(Function(x) x.FAM = "Новикова").ToList()
                r.Delete()
            Next
            Server().REGPERSONA_UP(ds)
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteRemovesAFreshReferralFromTheServerAndIsRefusedForAnIncludedPatient()
        Dim id = NovyPacient("Удаляемый")
        ' Patient 4 is set to status 40 before Otkryt, so the form loads the status that the
        ' refusal reports.
        Status(4, 40)
        Dim f = Otkryt("lpu")
        Try
            Vybrat(f, id)
            ' The first two modal forms get OK. Any later ones get OK by default in
            ' Dialogs.Answer.
            Dim said = Dialogs.Answer(Sub() f.УдалениеЗаписиВТаблицеToolStripMenuItem.PerformClick(), DialogResult.OK, DialogResult.OK)
            Assert.Contains("успешно удалены", said)
            Assert.Null(NaServere(id))
            Assert.Null(Stroka(f, id))

            Vybrat(f, 4)
            ' With no replies, every modal form gets OK. Its text must hold the refusal naming
            ' status 40.
            said = Dialogs.Answer(Sub() f.УдалениеЗаписиВТаблицеToolStripMenuItem.PerformClick())
            Assert.Contains("Действие запрещено!", said)
            Assert.Contains("Статус пациента =40", said)
            ' The refusal must leave patient 4 on the server.
            Assert.NotNull(NaServere(4))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ExclusionNoticeSetsStatus31AndItsReturnStatus40()
        Status(4, 40)
        Dim f = Otkryt("lpu")
        Try
            Vybrat(f, 4)
            Dim said = Dialogs.Answer(Sub() f.ToolStripButton3.PerformClick(), DialogResult.OK, DialogResult.OK)
            Assert.Contains("<31 -Извещение об исключении сформировано ЛПУ>", said)
            Assert.Equal(31, NaServere(4).STATUS)

            Vybrat(f, 4)
            said = Dialogs.Answer(Sub() f.ВозвратИзвещенияОбИсключенииToolStripMenuItem.PerformClick(), DialogResult.OK, DialogResult.OK)
            Assert.Contains("<40 -Включен в регистр>", said)
            Assert.Equal(40, NaServere(4).STATUS)
        Finally
            f.Close()
        End Try
    End Sub
    ''' <summary>Selects these patients together.</summary>
    Friend Shared Sub VybratVse(f As REGISTR.Form2, ParamArray ids As Long())
        ' Unlike Vybrat, this leaves the current cell alone and only marks the rows. An ID the
        ' grid does not show fails with a null reference.
        f.DataGridView1.ClearSelection()
        For Each id In ids
            Stroka(f, id).Selected = True
        Next
    End Sub

    <Fact>
    Public Sub PatientCardShowsTheSelectedPatient()
        Dim f = Otkryt("lpu")
        Try
            Vybrat(f, 1)
            ' Otchet reads the report window's single TextBox without its caption. The expected
            ' texts are patient 1's seeded data.
            Dim text = Otchet(Sub() f.КарточкаПациентаToolStripMenuItem.PerformClick())
            Assert.Contains("Ф.И.О.: Иванов Сергей Петрович", text)
            Assert.Contains("Дата рождения: 05.03.1961", text)
            Assert.Contains("СНИЛС: 112-233-445 95", text)
            Assert.Contains("Документ: Паспорт гражданина РФ 0304 123456, выдан ОВД Центрального округа г. Краснодара 10.04.2006", text)
            Assert.Contains("Полис ОМС: 23 230000000000011", text)
            Assert.Contains("Федеральный регистр: Да Региональный регистр: Нет", text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ExclusionNoticeFormPrintsOnlyForStatus31()
        ' Status 31 is the one for which Form 02-ФР prints. Patient 1 is put at 11 for the refusal
        ' check.
        Status(5, 31)
        Status(1, 11)
        Dim f = Otkryt("lpu")
        Try
            Vybrat(f, 5)
            Dim text = Otchet(Sub() f.ПечатьИзвещенияОбИсключенииToolStripMenuItem.PerformClick())
            Assert.Contains("Ф.И.О.: Смирнов Олег Викторович", text)
            Assert.Contains("Дата рождения: число 15 месяц 06 год 1970", text)
            Assert.Contains("Учреждение: ГБУЗ ГП №1 г. Краснодара, ОГРН 1022301000001, подразделение 100012 Поликлиническое отделение №2", text)
            Assert.Contains("Главный врач: Белов Андрей Петрович", text)
            Assert.Contains("выдан ОВД Центрального округа г. Краснодара 20.06.2015", text)

            Vybrat(f, 1)
            Dim said = Dialogs.Answer(Sub() f.ПечатьИзвещенияОбИсключенииToolStripMenuItem.PerformClick())
            Assert.Contains("Статус пациента не позволяет сформировать Форму 02-ФР", said)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RegisterPrintListsThePatientsTheGridShows()
        Dim f = Otkryt("lpu")
        Try
            Dim text = Otchet(Sub() f.ПечатьToolStripMenuItem1.PerformClick())
            For Each r As DataGridViewRow In f.DataGridView1.Rows
                ' Cells 5, 6 and 7 hold surname, name and patronymic, and each shown patient must
                ' appear in the print.
                Assert.Contains(r.Cells(5).Value & " " & r.Cells(6).Value & " " & r.Cells(7).Value, text)
            Next
            ' Empty lines are dropped, and the print has two non-empty lines besides one per
            ' patient: 6 patients give 8 lines.
            Assert.Equal(f.DataGridView1.Rows.Count + 2, text.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).Length)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ExportWritesTheApprovedPatientsAndAdvancesTheirStatuses()
        ' Statuses 12, 22 and 32 are exportable and move up by one. Status 11 is not exported,
        ' which gives three correct rows and one left out.
        Status(2, 12) : Status(8, 22) : Status(9, 32) : Status(1, 11)
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "form2-export.xml")
        ' The file is deleted first, so a missing file proves that this run wrote nothing.
        ' File.Delete does not fail on a missing file.
        IO.File.Delete(file)
        Dim mzsr2 = NaServere(2)("N_MZSR").ToString
        Dim f = Otkryt("uprav")
        Try
            ' Cancelling the file dialog writes nothing and leaves the statuses as they were.
            VybratVse(f, 1, 2, 8, 9)
            ' The first modal form gets OK and the second, the save dialog, gets Cancel.
            Dialogs.Answer(Sub() f.РеестрПациентовВМЗСРРФфайлXmlToolStripMenuItem.PerformClick(), DialogResult.OK, DialogResult.Cancel)
            Assert.False(IO.File.Exists(file))
            Assert.Equal(12, NaServere(2).STATUS)

            VybratVse(f, 1, 2, 8, 9)
            Dim said = Dialogs.Answer(Sub() f.РеестрПациентовВМЗСРРФфайлXmlToolStripMenuItem.PerformClick(),
                DialogResult.OK,
                Fail(file))
            Assert.Contains("Количество корректных строк для записи в файл = 3", said)
            Assert.Contains("Количество строк не подлежащих выгрузке = 1", said)
            Assert.Equal(13, NaServere(2).STATUS)
            Assert.Equal(23, NaServere(8).STATUS)
            Assert.Equal(33, NaServere(9).STATUS)
            Assert.Equal(11, NaServere(1).STATUS)

            Dim xml As New DataSet
            xml.ReadXml(file)
            Dim rows = xml.Tables(0).Rows.Cast(Of DataRow)().ToList()
            Assert.Equal(26, xml.Tables(0).Columns.Count)
            ' Patient 1's SNILS (status 11) must be absent. The three exported numbers are sorted
            ' before comparing.
            Assert.Equal({"123-456-789 64", "189-012-345 67", "190-123-456 78"}, rows.Select(Function(r) r("ins_account_num").ToString).OrderBy(Function(x) x).ToArray())
            Dim petrova = rows.Single(Function(r) r("surname").ToString = "Петрова")
            Assert.Equal("f", petrova("sex"))
            Assert.Equal("21.07.1975", petrova("birthdate"))
            Assert.Equal("101", petrova("id_mkb"))
            Assert.Equal("1022301000001", petrova("inst_code"))
            Assert.Equal("1", petrova("operation_code_id"))
            Assert.Equal(If(mzsr2 = "", "null", mzsr2), petrova("u_numb_regist_record"))
            Assert.Equal("3000000", petrova("terr_code"))
            Dim kozlova = rows.Single(Function(r) r("surname").ToString = "Козлова")
            Assert.Equal("3", kozlova("operation_code_id"))
            Assert.Equal("1022301000002", kozlova("inst_code_out"))
            Assert.Equal("7723000000004", kozlova("u_numb_regist_record"))

            VybratVse(f, 1)
            ' Patient 1 alone gives no exportable row, so only the refusal message appears.
            said = Dialogs.Answer(Sub() f.РеестрПациентовВМЗСРРФфайлXmlToolStripMenuItem.PerformClick())
            Assert.Contains("Ни одна запись не может быть выгружена !", said)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MzsrAnswerGivesNumbersAndIncludesOrExcludes()
        ' These are the statuses the export leaves, 13, 23 and 33, so the answer file acts on
        ' them. Patient 1 stays at 11.
        Status(2, 13) : Status(8, 23) : Status(9, 33) : Status(1, 11)
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "form2-mzsr.xml")
        ' WriteXml stores the answer as NewDataSet/Table1 elements, mapping each SNILS to a
        ' registry number.
        Dim answer As New DataSet("NewDataSet")
        Dim t = answer.Tables.Add("Table1")
        t.Columns.Add("ins_account_num") : t.Columns.Add("u_numb_regist_record")
        t.Rows.Add("123-456-789 64", "7723000000102")
        t.Rows.Add("189-012-345 67", "7723000000003")
        t.Rows.Add("190-123-456 78", "7723000000004")
        ' 112-233-445 95 is patient 1's SNILS. At status 11 its row is skipped, so 3 of the 4 rows
        ' are processed and N_MZSR stays null.
        t.Rows.Add("112-233-445 95", "7723000000101")
        answer.WriteXml(file)
        Dim f = Otkryt("uprav")
        Try
            Dim said = Dialogs.Answer(Sub() f.АвтоматическоеПрисвоениеМЗСРРФИСтатусаИсключенИзРегистраToolStripMenuItem.PerformClick(),
                Fail(file))
            Assert.Contains("Обработано записей из файла МЗСР РФ: 3", said)
            ' Status 13 becomes 40 with the number from the file, 23 becomes 40, and 33 becomes
            ' 50.
            Assert.Equal(40, NaServere(2).STATUS)
            Assert.Equal("7723000000102", NaServere(2).N_MZSR)
            Assert.Equal(40, NaServere(8).STATUS)
            Assert.Equal(50, NaServere(9).STATUS)
            Assert.Equal(11, NaServere(1).STATUS)
            Assert.True(NaServere(1).IsN_MZSRNull)
        Finally
            f.Close()
        End Try
    End Sub
End Class
