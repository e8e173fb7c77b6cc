' Открепленные пациенты (reg_otkrepl) from Form1's menu against the stub server: the load, Поиск,
' Подробно, Печать and Прикрепить (to the same clinic and from another one; the attached patient
' in the register that Form2 reads).
Public Class OtkreplTests

    Public Sub New()
        ' Runs before each test. OnlyAClinicUserMayAttach then signs in again as "uprav",
        ' replacing this session.
        SignIn("lpu")
    End Sub

    Private Function OpenRegister() As REGISTR.reg_otkrepl
        Return Otkryt(Of REGISTR.reg_otkrepl)(Glavnaya.ОткрепленныеПациентыToolStripMenuItem)
    End Function

    Private Function Ids(register As REGISTR.reg_otkrepl) As List(Of Long)
        ' The IDs come in BindingSource order. SelectPatient relies on that order matching the
        ' grid's row order.
        Return register.BindingSource1.Cast(Of DataRowView)().Select(Function(r) CLng(r("ID"))).ToList()
    End Function

    Private Sub SelectPatient(register As REGISTR.reg_otkrepl, id As Long)
        ' Clearing first leaves exactly one row selected. If the ID is absent, IndexOf returns -1
        ' and Rows(-1) throws.
        register.DataGridView1.ClearSelection()
        register.DataGridView1.Rows(Ids(register).IndexOf(id)).Selected = True
    End Sub

    ''' <summary>Attaches patient id, picking its register record and the unit pcod in Prikrepl_fromreestr.</summary>
    Private Function Attach(register As REGISTR.reg_otkrepl, id As Long, pcod As String, ByRef picked As String) As String
        ' A Visual Basic lambda cannot use a ByRef parameter, so the dialog's rows are captured in
        ' the local seen and copied to picked afterwards. Each offered record is written as
        ' "ID/MCOD" and joined with ";". The rows are read before the unit is chosen and Button1
        ' pressed.
        SelectPatient(register, id)
        Dim seen As String = Nothing
        Dim said = Dialogs.Answer(Sub() register.ПрикрепитьToolStripMenuItem.PerformClick(),
                                  New Action(Of Form)(Sub(f)
                                                          Dim dialog = CType(f, REGISTR.Prikrepl_fromreestr)
                                                          seen = String.Join(";", dialog.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("ID").Value) & "/" & CStr(r.Cells("MCOD").Value)))
                                                          dialog.ComboBox1.SelectedValue = pcod
                                                          dialog.Button1.PerformClick()
                                                      End Sub))
        picked = seen
        Return said
    End Function

    Private Function Stored() As REGISTR.localhost17.REG_PERSONA_OTKREPL1
        ' The PUT call is made with an empty data set only to get back the data set it returns,
        ' which is read as the stored REG_PERSONA table.
        Return REGISTR.reg_otkrepl.WebServiceDOPPERSONA.REG_PERSONA_OTKREPL_PUT(New REGISTR.localhost17.REG_PERSONA_OTKREPL1)
    End Function

    Private Function History(id As Long) As DataRow()
        ' DataTable.Select filters on the patient and sorts by ID, so Last() gives the newest
        ' history record. Because id is a Long, the filter holds a numeric literal.
        Return REGISTR.reg_otkrepl.WebServiceOTKREPLEN.OTKREPLEN_GET().OTKREPLEN.Select("ID_PACIENT = " & id, "ID")
    End Function

    <Fact>
    Public Sub OpensAsChildWithTheDetachedPatientsAndTheClinicsUnits()
        Dim register = OpenRegister()
        Assert.Same(Glavnaya, register.MdiParent)
        Assert.False(Glavnaya.ОткрепленныеПациентыToolStripMenuItem.Enabled)
        Dim ids = Me.Ids(register)
        Assert.Contains(19L, ids)
        Assert.Equal(ids.OrderBy(Function(i) i), ids)
        ' The FAM cell is found through the column's Index rather than a fixed position.
        Assert.Equal("Новиков", register.DataGridView1.Rows(ids.IndexOf(19)).Cells(register.FAMDataGridViewTextBoxColumn.Index).Value)
        ' Every loaded row must have STATUS 60.
        Assert.All(REGISTR.reg_otkrepl.OTKREPLPERSONA.REG_PERSONA.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(60, r("STATUS")))
        Assert.True(REGISTR.reg_otkrepl.TLPU.TLPU.Count > 0)
        Assert.Equal(8, REGISTR.reg_otkrepl.STATUS.STATUS.Count)
        ' TVR_VIA_LPU holds the signed-in clinic's units. They are compared in order.
        Assert.Equal({"100011", "100012"}, REGISTR.reg_otkrepl.TVR_VIA_LPU.TLPU.Rows.Cast(Of DataRow)().Select(Function(r) r("PCOD").ToString))
        Assert.True(register.ПрикрепитьToolStripMenuItem.Available)
        ' Closing through Button1 enables the menu item again.
        Zakryt(register.Button1)
        Assert.True(Glavnaya.ОткрепленныеПациентыToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub OnlyAClinicUserMayAttach()
        SignIn("uprav")
        Dim register = OpenRegister()
        ' After the "uprav" sign-in, attaching is hidden.
        Assert.False(register.ПрикрепитьToolStripMenuItem.Available)
        Zakryt(register.Button1)
    End Sub

    <Fact>
    Public Sub SearchFindsThePatientInTheSortedColumn()
        Dim register = OpenRegister()
        register.DataGridView1.Sort(register.IDDataGridViewTextBoxColumn, System.ComponentModel.ListSortDirection.Ascending)
        ' A successful search shows no message, so Answer returns an empty string.
        Assert.Equal("", Dialogs.Answer(Sub() register.ПоискToolStripMenuItem.PerformClick(), Iskat("19")))
        Assert.Equal(19L, CLng(CType(register.BindingSource1.Current, DataRowView)("ID")))
        ' "99" is a valid number that is absent. The next call sends "семь", which is not a number
        ' for the ID column.
        Assert.Contains("Заданный параметр не найден !", Dialogs.Answer(Sub() register.ПоискToolStripMenuItem.PerformClick(), Iskat("99")))
        Assert.Contains("Не верный тип данных для поиска по колонке - ID !", Dialogs.Answer(Sub() register.ПоискToolStripMenuItem.PerformClick(), Iskat("семь")))
        Zakryt(register.Button1)
    End Sub

    <Fact>
    Public Sub DetailsShowTheChosenPatientAndTheirHistory()
        Dim register = OpenRegister()
        register.DataGridView1.ClearSelection()
        ' With no selected row, the details dialog is refused with a message.
        Assert.Contains("Вы не выбрали ни одной строки !", Dialogs.Answer(Sub() register.ПодробноToolStripMenuItem.PerformClick()))
        SelectPatient(register, 19)
        Dim fields As New List(Of String)
        Dim history = -1
        Dialogs.Answer(Sub() register.ПодробноToolStripMenuItem.PerformClick(),
                       New Action(Of Form)(Sub(f)
                                               Dim podrobno = CType(f, REGISTR.Podrobno_OTKREPL)
                                               fields = podrobno.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value) & "=" & CStr(r.Cells(1).Value)).ToList()
                                               ' DataGridView2 holds the patient's history. Patient
                                               ' 19 has exactly one history record.
                                               history = podrobno.DataGridView2.Rows.Count
                                               f.DialogResult = DialogResult.Cancel
                                           End Sub))
        Assert.Equal(19, REGISTR.reg_otkrepl.idp)
        Assert.Contains("FAM=Новиков", fields)
        Assert.Contains("MCOD=10002", fields)
        Assert.Equal(1, history)
        Zakryt(register.Button1)
    End Sub

    <Fact>
    Public Sub PrintListsTheDetachedPatients()
        Dim register = OpenRegister()
        Dim text = Otchet(Sub() register.РеестрОткрепленныхПациентовToolStripMenuItem.PerformClick())
        Assert.Contains("Реестр открепленных пациентов", text)
        ' Each patient is printed as one line of fields joined with " | ".
        Assert.Contains("19 | 302-456-702 36 | Новиков Павел Андреевич | М", text)
        Zakryt(register.Button1)
    End Sub

    <Fact>
    Public Sub AttachToTheSameClinicGivesBackTheStatusOfTheLastDetachment()
        Dim register = OpenRegister()
        Dim picked As String = Nothing
        ' Patient 18 is offered as a single record, 18/10001, from this same clinic. Attaching
        ' restores that record to status 40 and gives it back date 2/20/2023, the date kept in its
        ' last history record, instead of making a new record.
        Dim said = Attach(register, 18, "100011", picked)
        Assert.Equal("18/10001", picked)
        Assert.Contains("Пациент успешно прикреплен к Вашему ЛПУ!", said)
        ' An attached patient leaves the detached list.
        Assert.DoesNotContain(18L, Ids(register))
        Dim patient = Stored().REG_PERSONA.FindByID(18)
        Assert.Equal(40, patient.STATUS)
        Assert.Equal(#2/20/2023#, patient.DATE_STATUS)
        Assert.Equal(0, patient.STATUS_PRIKAZ)
        Dim last = History(18).Last()
        Assert.Equal("10001", last("MCOD_PRIEM"))
        ' The new history record names this clinic as the receiver and has MCOD_FROM "0". STATUS_H
        ' is a string here, unlike STATUS.
        Assert.Equal("0", last("MCOD_FROM"))
        Assert.Equal(Date.Today, last("DATE_PRIEM"))
        Assert.Equal("40", last("STATUS_H"))
        Assert.Equal(#2/20/2023#, last("DATE_STATUS_H"))
        ' No pending changes remain in the Shared history data set after attaching.
        Assert.False(REGISTR.reg_otkrepl.OTKREPLEN.HasChanges())
        Zakryt(register.Button1)
    End Sub

    <Fact>
    Public Sub AttachFromAnotherClinicMakesANewRecordForThisClinic()
        Dim register = OpenRegister()
        ' Counting first proves that exactly one record is added.
        Dim before = Stored().REG_PERSONA.Count
        Dim picked As String = Nothing
        Dim said = Attach(register, 17, "100012", picked)
        Assert.Equal("17/20001", picked)
        Assert.Contains("Пациент успешно прикреплен к Вашему ЛПУ!", said)
        Dim after = Stored().REG_PERSONA
        Assert.Equal(before + 1, after.Count)
        Dim old = after.FindByID(17)
        ' The old record from clinic 20001 keeps status 60, has STATUS_PRIKAZ set to 0, and stays
        ' in the detached list.
        Assert.Equal(60, old.STATUS)
        Assert.Equal(0, old.STATUS_PRIKAZ)
        Assert.Contains(17L, Ids(register))
        ' The last row is the added one. Its ID is above 25, past the seeded IDs. It copies the
        ' patient's SS, FAM, diagnosis, birth date and N_NAPR, and takes this clinic's MCOD 10001,
        ' MO "1" and the chosen unit 100012.
        Dim added = after.Rows.Cast(Of REGISTR.localhost17.REG_PERSONA_OTKREPL1.REG_PERSONARow)().Last()
        Assert.True(added.ID > 25)
        Assert.Equal({"145-678-901 23", "Соколова", "10001", "1", "100012", "E84.0"}, {added.SS, added.FAM, added.MCOD, added.MO, added.PCOD, added.KOD_MKB})
        Assert.Equal(40, added.STATUS)
        Assert.Equal(#3/1/2023#, added.DATE_STATUS)
        Assert.Equal(#9/14/1990#, added.DR)
        Assert.Equal(104L, added.N_NAPR)
        Dim last = History(17).Last()
        Assert.Equal("10001", last("MCOD_PRIEM"))
        Assert.Equal("40", last("STATUS_H"))
        Zakryt(register.Button1)
    End Sub

    <Fact>
    Public Sub AttachedPatientIsInTheRegisterWithThisClinicInStatus40()
        Dim register = OpenRegister()
        SelectPatient(register, 14)
        Dim records As String = Nothing, unit As String = Nothing
        Dim said = Dialogs.Answer(Sub() register.ПрикрепитьToolStripMenuItem.PerformClick(),
                                  New Action(Of Form)(Sub(f)
                                                          Dim dialog = CType(f, REGISTR.Prikrepl_fromreestr)
                                                          ' Each row is built by joining the cell values with
                                                          ' &, so empty cells turn into empty text.
                                                          records = String.Join(";", dialog.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("ID").Value & " " & r.Cells("SS").Value & " " & r.Cells("FAM").Value & " " & r.Cells("IM").Value))
                                                          dialog.ComboBox1.SelectedValue = "100011"
                                                          ' The unit's name is read after choosing its code,
                                                          ' so the test also checks which unit name matches
                                                          ' code 100011.
                                                          unit = dialog.ComboBox1.Text
                                                          dialog.Button1.PerformClick()
                                                      End Sub))
        Assert.Equal("14 245-678-901 24 Орлов Константин", records)
        Assert.Equal("Поликлиническое отделение №1", unit)
        Assert.Contains("Пациент успешно прикреплен к Вашему ЛПУ!", said)
        ' The register is checked per clinic through REGPERSONA_MCOD. Single requires exactly one
        ' record with this SS.
        Dim attached = Form2Tests.Server().REGPERSONA_MCOD("10001").REG_PERSONA.Cast(Of REGISTR.localhost7.REGPERSONA_MCOD1.REG_PERSONARow)().Single(Function(p) p.SS = "245-678-901 24")
        Assert.Equal({"Орлов", "10001", "100011"}, {attached.FAM, attached.MCOD, attached.PCOD})
        Assert.Equal(40, attached.STATUS)
        Zakryt(register.Button1)
    End Sub
End Class
