' Prescription control (Kontrol, "Контроль отпущенных рецептов") as Form1 opens it, against the
' stub server, with the pharmacy's P and L files from tests/REGISTR.Tests/data.
Public Class KontrolTests

    ''' <summary>
    ''' Climbs three directories above the test assembly's base directory and then into "data", so
    ''' the P and L files are found relative to wherever the test binaries run.
    ''' </summary>
    Friend Shared ReadOnly Folder As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "data"))

    Public Sub New()
        ' xUnit builds a new instance of the class for every Fact, so this runs before each test.
        UseTestServer()
    End Sub

    ''' <summary>Signs in and opens Kontrol from Form1's menu.</summary>
    Friend Shared Function Otkryt() As REGISTR.Kontrol
        ' Signs in before the menu click; every test that opens Kontrol goes through here.
        SignIn("tfoms")
        Return Dialogs.Otkryt(Of REGISTR.Kontrol)(Glavnaya.КонтрольОтпущенныхРецептовToolStripMenuItem)
    End Function

    ''' <summary>The controls of a form, nested ones too.</summary>
    Friend Shared Iterator Function Vse(c As Control) As IEnumerable(Of Control)
        ' Walks the tree depth first, yielding each control before its children. Nested controls
        ' are therefore reached through one iterator per level.
        For Each x As Control In c.Controls
            Yield x
            For Each y In Vse(x)
                Yield y
            Next
        Next
    End Function

    ''' <summary>
    ''' The reply to OpenFileDialog1, which Button1 shows twice while Dialogs.Answer answers each
    ''' form once: picks the first file, then the next each time the same dialog shows again.
    ''' </summary>
    Friend Shared Function Faily(ParamArray names As String()) As Action(Of Form)
        ' Builds the full paths once. The queue is captured by the returned lambda, so it is
        ' shared by every call to that lambda and by its timer. A name is consumed each time a
        ' showing is answered. Dequeue on an empty queue throws InvalidOperationException.
        Dim queue As New Queue(Of String)(names.Select(Function(name) IO.Path.Combine(Folder, name)))
        Return Sub(f)
                   ' Answers the current showing with the first path at once, before any polling
                   ' starts.
                   Fail(queue.Dequeue())(f)
                   Dim hidden = False
                   ' OrElse latches hidden at True once the dialog has been invisible even once,
                   ' so a later tick can tell a fresh showing from the first one.
                   AddHandler f.VisibleChanged, Sub() hidden = hidden OrElse Not f.Visible
                   ' A WinForms Timer ticks on the UI thread, so the handler can touch the dialog
                   ' directly; it polls every 50 ms.
                   Dim timer As New Timer With {.Interval = 50}
                   AddHandler timer.Tick,
                       Sub()
                           ' With P1.dbf and L1.dbf: the first showing gets P1 and leaves one
                           ' name, so the timer starts. The dialog closes (hidden becomes True)
                           ' and shows again (Visible), and the next tick hands it L1. Resetting
                           ' hidden stops a third showing from being answered until the dialog has
                           ' closed again.
                           If hidden AndAlso f.Visible AndAlso queue.Count > 0 Then
                               hidden = False
                               Fail(queue.Dequeue())(f)
                           End If
                           ' Once every name is used, the timer is disposed so it stops polling.
                           If queue.Count = 0 Then timer.Dispose()
                       End Sub
                   ' With a single name nothing is left to answer, so no timer is started.
                   If queue.Count > 0 Then timer.Start()
               End Sub
    End Function

    ''' <summary>The reply to N_FO: the register's number and date.</summary>
    Friend Shared Function Nomer(num As String, d As Date) As Action(Of Form)
        Return Sub(f)
                   ' The cast throws InvalidCastException if the reply reaches any form other than
                   ' N_FO.
                   Dim n = CType(f, REGISTR.N_FO)
                   n.MaskedTextBox1.Text = num
                   n.DateTimePicker1.Value = d
                   ' Setting DialogResult on a modally shown form closes it, and OK accepts the
                   ' number and date set just above.
                   n.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>A register number no run has stored yet.</summary>
    Friend Shared Function NovyNomer() As String
        ' The upper bound of Random.Next is exclusive, so the result runs from 1000 to 99999998:
        ' always 4 to 8 digits.
        Return CStr(New Random().Next(1000, 99999999))
    End Function

    ''' <summary>"Считать реестр" with P1.dbf and L1.dbf, number num; returns what the messages said.</summary>
    Friend Shared Function Schitat(k As REGISTR.Kontrol, num As String) As String
        ' The replies are passed in order, with Faily in second place covering both file dialogs.
        ' The date literal is month/day/year, so #12/1/2026# is 1 December 2026, which the form
        ' later shows as "01.12.2026".
        Return Dialogs.Answer(Sub() k.Button1.PerformClick(), DialogResult.OK, Faily("P1.dbf", "L1.dbf"), DialogResult.OK, DialogResult.OK, Nomer(num, #12/1/2026#))
    End Function

    ''' <summary>Reads P1/L1 as register num and runs "Контроль".</summary>
    Friend Shared Function Proverit(num As String) As REGISTR.Kontrol
        Dim k = Otkryt()
        Schitat(k, num)
        ' Asserting the end-of-control message here makes every test built on Proverit fail at
        ' once if control did not run to the end.
        Assert.Contains("Проверка реестра рецептов закончена!", Dialogs.Answer(Sub() k.Button2.PerformClick()))
        Return k
    End Function

    ''' <summary>The result lines of one prescription.</summary>
    Friend Shared Function Stroki(k As REGISTR.Kontrol, snlr As String) As DataRow()
        ' snlr goes unescaped inside single quotes in the filter expression, so callers pass plain
        ' prescription numbers without a quote.
        Return k.DataSet3.DataTable1.Select("SN_LR='" & snlr & "'")
    End Function

    ''' <summary>Selects the first line of prescription snlr alone, as a click on it does.</summary>
    Friend Shared Sub Vydelit(k As REGISTR.Kontrol, snlr As String)
        ' Column 0 holds the prescription number. First throws if no grid row carries snlr.
        Dim row = k.DataGridView3.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = snlr)
        ' The current cell is set first because moving it can select that cell. ClearSelection
        ' then drops any selection, leaving only this row selected.
        k.DataGridView3.CurrentCell = row.Cells(0)
        k.DataGridView3.ClearSelection()
        row.Selected = True
    End Sub

    ''' <summary>The register's stored rows on the server.</summary>
    Friend Shared Function NaServere() As REGISTR.localhost18.APT_RP1
        ' ID_REESTR is the register that Kontrol currently holds; the service takes it as text.
        Return REGISTR.Kontrol.WebServiceKONTROL.APT_RP_GET(CStr(REGISTR.Kontrol.ID_REESTR))
    End Function

    ''' <summary>"Утверждение результатов контроля"; what the messages said.</summary>
    Friend Shared Function Utverdit(k As REGISTR.Kontrol) As String
        Return Dialogs.Answer(Sub() k.ToolStripButton6.PerformClick())
    End Function

    <Fact>
    Public Sub OpensAsMdiChildWithTheServicesAndPharmaciesAndGivesTheMenuItemBackOnExit()
        Dim k = Otkryt()
        ' Kontrol is hosted inside the main form, whose menu item stays disabled while it is open.
        Assert.Same(Glavnaya, k.MdiParent)
        Assert.False(Glavnaya.КонтрольОтпущенныхРецептовToolStripMenuItem.Enabled)
        Assert.Equal(REGISTR.Dopusk.URL & "KONTROL.asmx", REGISTR.Kontrol.WebServiceKONTROL.Url)
        ' The pharmacy list is filled from the stub server when the form opens, in the order its
        ' rows come back.
        Assert.Equal(New Object() {"Аптека №11", "Аптека №22"}, REGISTR.Kontrol.APTEKA.TAPT.Rows.Cast(Of DataRow).Select(Function(a) a("FO_NAMES")).ToArray())
        ' Button10 closes and disposes the form, which hands the menu item back.
        k.Button10.PerformClick()
        Assert.True(k.IsDisposed)
        Assert.True(Glavnaya.КонтрольОтпущенныхРецептовToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub ReadsThePharmacyFilesAndAsksTheRegisterNumberThenResetClearsThem()
        Dim k = Otkryt()
        ' Try/Finally closes the form even when an assertion fails. Otherwise the disabled menu
        ' item would stop the next test from opening Kontrol.
        Try
            Dim num = NovyNomer()
            Assert.Contains("Файлы загружены успешно!", Schitat(k, num))
            ' P1.dbf holds 2 patients and L1.dbf holds 4 dispensed lines; later tests rely on
            ' these counts.
            Assert.Equal(2, k.DataSet21.Table.Count)
            Assert.Equal(4, k.DataSet11.Table.Count)
            Assert.Equal("Сидоров", k.DataSet21.Table.Select("SS='345-678-901 23'")(0)("FAM"))
            Assert.Equal(350.5D, CDec(k.DataSet11.Table.Rows(0)("SL_ALL")))
            Assert.Equal(num, k.MaskedTextBox6.Text)
            ' 1 December 2026 from Schitat's date literal, shown day first.
            Assert.Equal("01.12.2026", k.MaskedTextBox5.Text)
            Assert.Equal("Основной", k.MaskedTextBox4.Text)
            Assert.True(k.rezvhod)

            ' Button6 resets the form: both tables are emptied, the number field is cleared and
            ' rezvhod goes back to False.
            k.Button6.PerformClick()
            Assert.Equal(0, k.DataSet11.Table.Count)
            Assert.Equal(0, k.DataSet21.Table.Count)
            Assert.Equal("", k.MaskedTextBox6.Text)
            Assert.False(k.rezvhod)

            ' A later load cancelled at the register number leaves nothing loaded.
            Schitat(k, num)
            ' The final Cancel takes the place of the Nomer reply, so the register-number dialog
            ' is refused even though the files were read.
            Dialogs.Answer(Sub() k.Button1.PerformClick(), DialogResult.OK, Faily("P1.dbf", "L1.dbf"), DialogResult.OK, DialogResult.OK, DialogResult.Cancel)
            Assert.False(k.rezvhod)
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub APatientFileWithABadSnilsIsRefused()
        Dim k = Otkryt()
        Try
            ' Only one file reply is given: the bad SNILS in P2.dbf is refused before any L file
            ' is asked for. Faily therefore starts no timer.
            Dim said = Dialogs.Answer(Sub() k.Button1.PerformClick(), DialogResult.OK, Faily("P2.dbf"))
            Assert.Contains("В исходном файле <P> неверный формат поля SS( СНИЛС )!", said)
            Assert.False(k.rezvhod)
            Assert.Equal("", k.MaskedTextBox6.Text)
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheActNamesTheOrganisationsFilesAndCounts()
        Dim k = Otkryt()
        Try
            Dim num = NovyNomer()
            Schitat(k, num)
            ' Button4 builds the act; Otchet returns the report's text.
            Dim text = Otchet(Sub() k.Button4.PerformClick())
            Assert.Contains("ТФОМС Краснодарского края принял от ГУП КК «Кубаньфармация» реестр № " & num & " от 01.12.2026 (Основной)", text)
            ' The sizes come from Kontrol's shared fields, so the expected text follows whatever
            ' the form measured for the files.
            Assert.Contains("Файл реестра пациентов: " & REGISTR.Kontrol.sizefile_P1 & " Кб, записей: 2", text)
            Assert.Contains("Файл реестра отпущенных лекарственных средств: " & REGISTR.Kontrol.sizefile_L1 & " Кб, записей: 4", text)
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ControlPassesAKnownPersonAndFailsAnUnknownOneOrAnUnlistedDiagnosis()
        Dim k = Proverit(NovyNomer())
        Try
            ' Four result lines: two for prescription 2301 000001 and one each for 2301 000002 and
            ' 2301 000003. STATUS 1 means passed and 0 means failed.
            Assert.Equal(4, k.DataSet3.DataTable1.Rows.Count)
            For Each line In Stroki(k, "2301 000001")
                Assert.Equal(1, line("STATUS"))
                Assert.True(IsDBNull(line("ERR_TYPE")))
            Next
            ' Index 1 is the second drug line of the two-line prescription.
            Assert.Equal("Амлодипин табл. 5 мг №30", Stroki(k, "2301 000001")(1)("TN"))
            Dim unknown = Stroki(k, "2301 000002").Single()
            Assert.Equal(0, unknown("STATUS"))
            ' ERR_TYPE is text: "12" for an unknown patient and "11" for an unlisted diagnosis,
            ' matching the protocol texts checked later.
            Assert.Equal("12", unknown("ERR_TYPE"))
            Dim diagnosis = Stroki(k, "2301 000003").Single()
            Assert.Equal(0, diagnosis("STATUS"))
            Assert.Equal("11", diagnosis("ERR_TYPE"))
            ' The new register is numbered after the stored ones, and so are its rows.
            Dim stored = REGISTR.Kontrol.reestr.REESTRAPT.Rows.Cast(Of DataRow).Max(Function(r) CInt(r("ID")))
            Assert.Equal(stored + 1, REGISTR.Kontrol.ID_REESTR)
            Dim rows = k.APT_RP.APT_RP_L.Rows.Cast(Of DataRow).Where(Function(r) r("ID_REESTR") = REGISTR.Kontrol.ID_REESTR).ToList()
            Assert.Equal(4, rows.Count)
            ' The new rows' IDs must continue past every row of the other registers, not restart.
            Assert.True(rows(0)("ID") > k.APT_RP.APT_RP_L.Rows.Cast(Of DataRow).Where(Function(r) r("ID_REESTR") <> REGISTR.Kontrol.ID_REESTR).Max(Function(r) CLng(r("ID"))))
            ' A failed line is drawn LightPink in the grid.
            Assert.Equal("LightPink", CObj(k.DataGridView3.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = "2301 000002").Cells(0).Style).BackColor.Name)
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ControlRefusesARegisterNumberAndDateAlreadyStored()
        Dim k = Otkryt()
        Try
            ' "101" dated 05.11.2026 is a register already stored on the stub server, so the date
            ' is changed to match it before control runs.
            Schitat(k, "101")
            k.MaskedTextBox5.Text = "05.11.2026"
            ' OK acknowledges the duplicate message and Cancel refuses to go on, so nothing is
            ' checked and the loaded patients are dropped.
            Dim said = Dialogs.Answer(Sub() k.Button2.PerformClick(), DialogResult.OK, DialogResult.Cancel)
            Assert.Contains("Реестр рецептов с номером №  101   и датой 05.11.2026 существует в централизованной базе!", said)
            Assert.Contains("Ввод информации об исходных реестрах отменен пользователем !", said)
            Assert.Equal(0, k.DataSet3.DataTable1.Rows.Count)
            Assert.Equal(0, k.DataSet11.Table.Count)
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AcceptingByHandTogglesAFailedPrescriptionButNotAPassedOne()
        Dim k = Proverit(NovyNomer())
        Try
            Vydelit(k, "2301 000002")
            ' Accepting by hand moves a failed line from 0 to 2 and back to 0 on a second click;
            ' the grid marks it Yellow.
            k.ПринятьToolStripMenuItem.PerformClick()
            Assert.Equal(2, Stroki(k, "2301 000002")(0)("STATUS"))
            Assert.Equal("Yellow", CObj(k.DataGridView3.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = "2301 000002").Cells(0).Style).BackColor.Name)
            Vydelit(k, "2301 000002")
            k.ПринятьToolStripMenuItem.PerformClick()
            Assert.Equal(0, Stroki(k, "2301 000002")(0)("STATUS"))
            Vydelit(k, "2301 000001")
            ' Said once for the prescription's two lines, and the grid shows all lines again.
            Assert.Equal("Данная строка реестра уже принята !", Dialogs.Answer(Sub() k.ПринятьToolStripMenuItem.PerformClick()).Trim())
            ' A passed line keeps STATUS 1, and both of its lines are left unchanged.
            Assert.True(Stroki(k, "2301 000001").All(Function(r) r("STATUS") = 1))
            ' A count of 4 shows that the grid's binding is no longer narrowed after the menu
            ' action.
            Assert.Equal(4, k.BindingSource5.Count)
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ApprovalStoresTheRegisterWithTheHandAcceptedPrescriptionsAndLocksIt()
        Dim num = NovyNomer()
        Dim k = Proverit(num)
        Try
            Vydelit(k, "2301 000002")
            k.ПринятьToolStripMenuItem.PerformClick()
            ' Approval takes place after 2301 000002 has been accepted by hand, so the stored
            ' statuses include one 2.
            Assert.Contains("утверждены!", Utverdit(k))

            Dim stored = REGISTR.Kontrol.WebServiceKONTROL.REESTRAPT_GET().REESTRAPT.Rows.Cast(Of DataRow).Single(Function(r) r("NUM") = num)
            Assert.Equal(REGISTR.Kontrol.ID_REESTR, stored("ID"))
            Assert.True(stored("UTV"))
            Assert.Equal(#12/1/2026#, stored("DATE"))
            Assert.Equal("L1", stored("VF_L"))
            ' 4 lines, 2 patients and 3 distinct prescriptions from the P1/L1 data.
            Assert.Equal(4, stored("KOL_ZAP_L"))
            Assert.Equal("2", stored("KOL_ZAP_P"))
            Assert.Equal(3, stored("KOL_RP"))
            ' 765.75 is the 470.50 passed plus 295.25 failed shown in the statistics test.
            Assert.Equal(765.75D, CDec(stored("SUMMA")))
            Assert.Equal(645.75D, CDec(stored("SL_OP")))
            Dim rows = NaServere()
            Assert.Equal(4, rows.APT_RP_L.Rows.Count)
            Assert.Equal(2, rows.APT_RP_P.Rows.Count)
            ' Ordered by ID: the two passed lines of 2301 000001, the hand-accepted 2301 000002,
            ' then the failed 2301 000003.
            Assert.Equal(New Object() {1, 1, 2, 0}, rows.APT_RP_L.Rows.Cast(Of DataRow).OrderBy(Function(r) r("ID")).Select(Function(r) r("STATUS")).ToArray())

            Vydelit(k, "2301 000003")
            ' Once approved, the register is locked: hand acceptance, a second approval and a new
            ' control run are all refused.
            Assert.Contains("Утверждены! Действие выполнить невозможно!", Dialogs.Answer(Sub() k.ПринятьToolStripMenuItem.PerformClick()))
            Assert.Equal(0, Stroki(k, "2301 000003")(0)("STATUS"))
            Assert.Contains("Утверждены! Действие выполнить невозможно!", Utverdit(k))
            Assert.Contains("существует в централизованной базе!", Dialogs.Answer(Sub() k.Button2.PerformClick(), DialogResult.OK, DialogResult.Cancel))
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheStatusFilterNarrowsTheGridAndThePrintAndAbortShowsAllAgain()
        Dim k = Proverit(NovyNomer())
        Try
            Dim neProshedshie As Action(Of Form) =
                Sub(f)
                    Dim filtr = CType(f, REGISTR.FILTRKONTROL)
                    ' CheckBox1 with RadioButton1 selects the lines that failed control: two of
                    ' the four.
                    filtr.CheckBox1.Checked = True
                    filtr.RadioButton1.Checked = True
                    filtr.Button1.PerformClick()
                End Sub
            Dialogs.Answer(Sub() k.ФильтрToolStripMenuItem1.PerformClick(), neProshedshie)
            ' The filter's choices are read from the FILTRKONTROL default instance, which keeps
            ' its fields after the dialog closes.
            Assert.Equal(1, REGISTR.My.MyProject.Forms.FILTRKONTROL.checked)
            Assert.Equal(0, REGISTR.My.MyProject.Forms.FILTRKONTROL.filtr_tip)
            Assert.Equal(2, k.BindingSource5.Count)
            Assert.Equal(2, k.view_DS3.Count)
            ' PictureBox1 shows while a filter is active.
            Assert.True(k.PictureBox1.Visible)
            ' Cancel leaves the grid and the print as they were.
            Dialogs.Answer(Sub() k.ФильтрToolStripMenuItem1.PerformClick(), DialogResult.Cancel)
            Assert.Equal(2, k.view_DS3.Count)

            ' The print follows the filtered view, so only the two failed prescriptions appear.
            Dim Pechat = Otchet(Sub() k.ПечатьРеестраToolStripMenuItem.PerformClick())
            Assert.Contains("Рецепты не прошедшие контроль", Pechat)
            Assert.Contains("2301 000002", Pechat)
            Assert.Contains("2301 000003", Pechat)
            Assert.DoesNotContain("2301 000001", Pechat)

            ' FILTRKONTROL's Button2 drops the filter: checked goes back to 0 and all four lines
            ' return.
            Dialogs.Answer(Sub() k.ФильтрToolStripMenuItem1.PerformClick(), CType(Sub(f) CType(f, REGISTR.FILTRKONTROL).Button2.PerformClick(), Action(Of Form)))
            Assert.Equal(0, REGISTR.My.MyProject.Forms.FILTRKONTROL.checked)
            Assert.Equal(4, k.BindingSource5.Count)
            Assert.False(k.PictureBox1.Visible)
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SearchFindsAPrescriptionInTheSortedColumnOrSaysItIsNotThere()
        Dim k = Proverit(NovyNomer())
        Try
            ' The grid is sorted on the prescription column before searching.
            k.DataGridView3.Sort(k.DataGridView3.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            Dialogs.Answer(Sub() k.ПоискToolStripMenuItem.PerformClick(), Iskat("2301 000003"))
            Assert.Equal("2301 000003", CType(k.BindingSource5.Current, DataRowView)("SN_LR"))
            ' The found line is both current in the binding and selected in the grid at that
            ' position.
            Assert.True(k.DataGridView3.Rows(k.BindingSource5.Position).Selected)
            Assert.Contains("Заданный параметр не найден !", Dialogs.Answer(Sub() k.ПоискToolStripMenuItem.PerformClick(), Iskat("2301 999999")))
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheStatisticsCountLinesPrescriptionsPatientsAndSums()
        Dim k = Proverit(NovyNomer())
        Try
            Dim inform As REGISTR.InformRPkontrol = Nothing
            ' The reply keeps the statistics form so its fields can be read after it closes.
            Dialogs.Answer(Sub() k.РезультатыКонтроляToolStripMenuItem.PerformClick(), CType(Sub(f)
                                                                                                 inform = CType(f, REGISTR.InformRPkontrol)
                                                                                                 f.DialogResult = DialogResult.OK
                                                                                             End Sub, Action(Of Form)))
            Assert.Equal("4", inform.TextBox3.Text)
            Assert.Equal("3", inform.TextBox10.Text)
            Assert.Equal("2", inform.TextBox12.Text)
            Assert.Equal("1", inform.TextBox6.Text)
            Assert.Equal("2", inform.TextBox8.Text)
            Assert.Equal("0", inform.TextBox13.Text)
            ' Formatting the expected values with the same "C" and "P" strings ties the test to
            ' the running culture rather than to a fixed locale. The share is 470.50 / 765.75 ≈
            ' 0.6144.
            Assert.Equal(765.75D.ToString("C"), inform.TextBox9.Text)
            Assert.Equal(470.5D.ToString("C"), inform.TextBox5.Text)
            Assert.Equal(295.25D.ToString("C"), inform.TextBox7.Text)
            Assert.Equal((470.5D / 765.75D).ToString("P"), inform.TextBox14.Text)

            ' With the grid filtered to a status no line has, there is no share to show.
            Dialogs.Answer(Sub() k.ФильтрToolStripMenuItem1.PerformClick(), CType(Sub(f)
                                                                                      Dim filtr = CType(f, REGISTR.FILTRKONTROL)
                                                                                      filtr.CheckBox1.Checked = True
                                                                                      ' RadioButton3 picks a status that no line in this
                                                                                      ' register has, so the filtered grid is empty.
                                                                                      filtr.RadioButton3.Checked = True
                                                                                      filtr.Button1.PerformClick()
                                                                                  End Sub, Action(Of Form)))
            Dialogs.Answer(Sub() k.РезультатыКонтроляToolStripMenuItem.PerformClick(), CType(Sub(f)
                                                                                                 inform = CType(f, REGISTR.InformRPkontrol)
                                                                                                 f.DialogResult = DialogResult.OK
                                                                                             End Sub, Action(Of Form)))
            Assert.Equal("", inform.TextBox14.Text)
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RefusalFilesNeedAnApprovedRegisterThenHoldItsRefusedAndAcceptedRows()
        Dim num = NovyNomer()
        Dim k = Proverit(num)
        Try
            ' Refusal files are refused before approval.
            Assert.Contains("не Утверждены! Вывод файла отказов не возможен!", Dialogs.Answer(Sub() k.ToolStripButton7.PerformClick()))
            Vydelit(k, "2301 000002")
            k.ПринятьToolStripMenuItem.PerformClick()
            Utverdit(k)
            ' A temporary folder named after the unique register number keeps runs apart.
            Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "kontrol" & num)
            IO.Directory.CreateDirectory(folder)
            ' The path is set before the export so the folder dialog opens on it.
            k.FolderBrowserDialog1.SelectedPath = folder
            ' The reply finds the button captioned "OK" anywhere in the form's nested controls
            ' through Vse.
            Dim said = Dialogs.Answer(Sub() k.ToolStripButton7.PerformClick(), CType(Sub(f) Vse(f).OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick(), Action(Of Form)))
            Assert.Contains("успешно записаны", said)
            ' A second export into the same folder stops at the existing files and adds nothing.
            Dialogs.Answer(Sub() k.ToolStripButton7.PerformClick(), CType(Sub(f) Vse(f).OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick(), Action(Of Form)))
            Dim nl = Zapisi(IO.Path.Combine(folder, "NL_" & num & ".dbf"))
            Dim yl = Zapisi(IO.Path.Combine(folder, "YL_" & num & ".dbf"))
            ' The folder is deleted once the files are read and before the assertions, so it is
            ' removed even if an assertion fails.
            IO.Directory.Delete(folder, True)
            Assert.Single(nl)
            Assert.Contains("2301 000003", nl(0))
            ' YL holds the three accepted lines: two that passed, then the hand-accepted 2301
            ' 000002 as the third record. NL holds only the failed 2301 000003.
            Assert.Equal(3, yl.Count)
            Assert.Contains("2301 000002", yl(2))
        Finally
            k.Close()
        End Try
    End Sub

    ''' <summary>The records of a dBase file as text (cp866).</summary>
    Private Shared Function Zapisi(file As String) As List(Of String)
        ' In a dBase header, bytes 4–7 hold the record count, 8–9 the header length and 10–11 the
        ' record length, all little-endian.
        Dim bytes = IO.File.ReadAllBytes(file)
        Dim count = BitConverter.ToInt32(bytes, 4), header = BitConverter.ToUInt16(bytes, 8), length = BitConverter.ToUInt16(bytes, 10)
        ' Record i starts at header + i × length. For example, with a 97-byte header and 50-byte
        ' records, record 2 starts at byte 197. Each record includes its leading deletion-flag
        ' byte.
        Return Enumerable.Range(0, count).Select(Function(i) Text.Encoding.GetEncoding(866).GetString(bytes, header + i * length, length)).ToList()
    End Function

    <Fact>
    Public Sub TheProtocolListsTheFailedPrescriptionsWithTheirErrorTexts()
        Dim k = Proverit(NovyNomer())
        Try
            ' ToolStripButton8 prints the protocol of the lines that failed, each with its error
            ' code and text.
            Dim Pechat = Otchet(Sub() k.ToolStripButton8.PerformClick())
            Assert.Contains("2301 000002 Сидоров", Pechat)
            Assert.Contains("2301 000003 Иванов", Pechat)
            Assert.DoesNotContain("2301 000001", Pechat)
            Assert.Contains("11 - Диагноз не входит в перечень нозологий", Pechat)
            Assert.Contains("12 - Пациент не найден в регистре", Pechat)
            ' No line failed on SNILS format, so that error text must not appear.
            Assert.DoesNotContain("Неверный формат СНИЛС", Pechat)
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ThePrescriptionCardShowsTheClinicPharmacyDiagnosisErrorsAndDrugs()
        Dim k = Proverit(NovyNomer())
        Try
            ' The card opens for the selected line, so 2301 000002 is selected first.
            Vydelit(k, "2301 000002")
            Dim card As REGISTR.Recept_blank = Nothing
            Dialogs.Answer(Sub() k.ПодробноToolStripMenuItem.PerformClick(), CType(Sub(f)
                                                                                       card = CType(f, REGISTR.Recept_blank)
                                                                                       ' The reply keeps the card form so its fields can be
                                                                                       ' read after it closes.
                                                                                       f.DialogResult = DialogResult.OK
                                                                                   End Sub, Action(Of Form)))
            Assert.Equal("г. Краснодар", card.TextBox1.Text)
            Assert.Equal("ГБУЗ ГП №1 г. Краснодара", card.TextBox2.Text)
            Assert.Equal("2301 000002", card.TextBox6.Text)
            Assert.Equal("02.11.2026", card.TextBox7.Text)
            Assert.Equal("Сидоров", card.TextBox12.Text)
            Assert.Equal("02.07.1961", card.TextBox15.Text)
            Assert.Equal("Эссенциальная (первичная) гипертензия", card.TextBox24.Text)
            Assert.Equal("ГУП КК ""Кубаньфармация"", аптека №11", card.TextBox26.Text)
            Assert.Equal("12", card.TextBox21.Text)
            Assert.Equal("Пациент не найден в регистре", card.TextBox18.Text)
            Assert.Equal("", card.TextBox19.Text)
            ' The card's drug table holds only the lines of this prescription: here a single one.
            Assert.Equal("Эналаприл табл. 10 мг №20", card.DataSet1.Tables(0).Rows.Cast(Of DataRow).Single()("TN"))
            ' Opening the card leaves the grid's binding showing all four lines.
            Assert.Equal(4, k.BindingSource5.Count)
        Finally
            k.Close()
        End Try
    End Sub
End Class
