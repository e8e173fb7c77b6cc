' Обработанные реестры (Reestr) from Form1's menu against the stub server, and the control results
' of one stored register (ReestrRP_podrobno): Рецепт подробно, Фильтр, Поиск, Выход.
Public Class ReestrTests

    ''' <summary>
    ''' The constructor signs in, closes any results form left open and clicks Button2 on the shared
    ''' FILTRKONTROL instance. That Button2 is the reset the filter test uses to show the full
    ''' register again, so each test starts from the unfiltered state.
    ''' </summary>
    Public Sub New()
        SignIn("lpu")
        ZakrytVse(Of REGISTR.ReestrRP_podrobno)()
        REGISTR.My.MyProject.Forms.FILTRKONTROL.Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' The list opens through Form1's menu item. The first test shows it becomes an MDI child of
    ''' Glavnaya and disables that item until it is closed.
    ''' </summary>
    Private Function OpenList() As REGISTR.Reestr
        Return Otkryt(Of REGISTR.Reestr)(Glavnaya.ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem)
    End Function

    ''' <summary>Opens the results of the list's row-th register with "Результаты контроля".</summary>
    Private Function OpenResults(list As REGISTR.Reestr, row As Integer) As REGISTR.ReestrRP_podrobno
        ' Moving BindingSource1 picks which stored register Button1 ("Результаты контроля") opens,
        ' so row 0 is register 101 and row 1 is register 102.
        list.BindingSource1.Position = row
        list.Button1.PerformClick()
        ' Single throws unless exactly one results form is open. Every test must close the
        ' previous results form (fm.Close or CloseAll) before opening another.
        Return Application.OpenForms.OfType(Of REGISTR.ReestrRP_podrobno)().Single()
    End Function

    Private Sub CloseAll(list As REGISTR.Reestr)
        ' The results forms are closed before the list. Closing the list through its Button2 is
        ' what re-enables the menu item, as the first test checks.
        ZakrytVse(Of REGISTR.ReestrRP_podrobno)()
        Zakryt(list.Button2)
    End Sub

    ''' <summary>SN_LR and STATUS of the lines the results grid shows.</summary>
    Private Function Shown(fm As REGISTR.ReestrRP_podrobno) As List(Of String)
        ' Each line becomes "SN_LR:STATUS", for example "2301 000002:0". Enumerating
        ' BindingSource5 walks its current view, so any filter applied to the grid shows up in the
        ' result.
        Return fm.BindingSource5.Cast(Of DataRowView)().Select(Function(r) CStr(r("SN_LR") & ":" & r("STATUS"))).ToList()
    End Function

    ''' <summary>Selects the grid line with this SN_LR (and drug code), as a click on its row does.</summary>
    Private Sub SelectLine(fm As REGISTR.ReestrRP_podrobno, snlr As String, Optional nomk As Integer = 0)
        ' A prescription can have several drug lines, such as "2301 000001" twice, so nomk picks
        ' one line by NOMK_LS, and 0 matches any drug. If nothing matches, FindIndex gives -1 and
        ' Rows(-1) throws.
        Dim i = fm.BindingSource5.Cast(Of DataRowView)().ToList().FindIndex(Function(r) r("SN_LR") = snlr AndAlso (nomk = 0 OrElse r("NOMK_LS") = nomk))
        ' Setting CurrentCell moves the grid's current row. The selection is then reduced to this
        ' single row because Подробно refuses no selection and more than one selected row, as the
        ' second test shows.
        fm.DataGridView3.CurrentCell = fm.DataGridView3.Rows(i).Cells(0)
        fm.DataGridView3.ClearSelection()
        fm.DataGridView3.Rows(i).Selected = True
    End Sub

    <Fact>
    Public Sub ListsStoredRegistersAndOpensOneWithItsLinesAndStatusesAsStored()
        Dim list = OpenList()
        Assert.Same(Glavnaya, list.MdiParent)
        Assert.False(Glavnaya.ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem.Enabled)
        ' Both buttons must lie fully inside the list's client area.
        Assert.True(list.ClientRectangle.Contains(list.Button1.Bounds) AndAlso list.ClientRectangle.Contains(list.Button2.Bounds))
        ' The seeded registers come first; Kontrol's tests may have stored more after them.
        Assert.Equal({"101", "102"}, list.BindingSource1.Cast(Of DataRowView)().Take(2).Select(Function(r) CStr(r("NUM"))))
        ' TYPE_SCHET is compared by its formatted grid text, "Основной" or "Дополнительный", not
        ' by the stored value.
        Assert.Equal("Основной", list.DataGridView1.Rows(0).Cells("TYPE_SCHET").FormattedValue)
        Assert.Equal("Дополнительный", list.DataGridView1.Rows(1).Cells("TYPE_SCHET").FormattedValue)
        ' UTV is true for register 101 and false for 102.
        Assert.Equal({True, False}, list.BindingSource1.Cast(Of DataRowView)().Take(2).Select(Function(r) CBool(r("UTV"))))

        Dim fm = OpenResults(list, 0)
        Assert.Same(Glavnaya, fm.MdiParent)
        Assert.Equal("101", fm.MaskedTextBox1.Text)
        ' The expected date goes through ToShortDateString, so the check holds under any current
        ' culture.
        Assert.Equal(New Date(2026, 11, 5).ToShortDateString, fm.MaskedTextBox2.Text)
        Assert.Equal("Основной", fm.MaskedTextBox3.Text)
        ' Register 101 has four lines. "2301 000001" appears twice, once per drug, and the
        ' statuses are 1, 1, 0 and 2.
        Assert.Equal({"2301 000001:1", "2301 000001:1", "2301 000002:0", "2301 000003:2"}, Shown(fm))
        ' Rows(2) of the underlying table matches the third shown line, "2301 000002", because
        ' nothing is sorted or filtered yet.
        Dim line = fm.DataSet3.DataTable1.Rows(2)
        Assert.Equal("Петрова", line("FAM"))
        Assert.Equal("15.06.1945", line("DR"))
        Assert.Equal("Метформин табл. 500 мг №60", line("TN"))
        Assert.Equal("12", line("ERR_TYPE"))
        Assert.Equal(430D, CDec(line("SL_ALL")))
        ' Cell 0 is coloured by STATUS: 1 gives LightGreen, 0 gives LightPink and 2 gives Yellow.
        Assert.Equal({System.Drawing.Color.LightGreen, System.Drawing.Color.LightGreen, System.Drawing.Color.LightPink, System.Drawing.Color.Yellow},
                     Enumerable.Range(0, 4).Select(Function(i) fm.DataGridView3.Rows(i).Cells(0).Style.BackColor))
        ' The form is closed here so that the next OpenResults finds exactly one results form.
        fm.Close()

        fm = OpenResults(list, 1)
        Assert.Equal("Дополнительный", fm.MaskedTextBox3.Text)
        Assert.Equal({"2301 000010:1"}, Shown(fm))
        CloseAll(list)
        ' After CloseAll the menu item is enabled again.
        Assert.True(Glavnaya.ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub ReceptPodrobnoShowsTheSelectedPrescriptionWithItsDrugsAndErrors()
        Dim list = OpenList()
        Dim fm = OpenResults(list, 0)
        Dim card As New Dictionary(Of String, String)
        Dim drugs As List(Of String) = Nothing
        ' The handler reads the Recept_blank card's fields and drug rows. It then sets
        ' DialogResult to OK, which closes the card and returns control to the results form.
        Dim read = New Action(Of Form)(Sub(f)
                                           Dim b = CType(f, REGISTR.Recept_blank)
                                           card("LPU") = b.TextBox2.Text
                                           card("MO") = b.TextBox1.Text
                                           card("DS") = b.TextBox24.Text
                                           card("APT") = b.TextBox26.Text
                                           card("ERR") = b.TextBox21.Text & " " & b.TextBox18.Text
                                           card("FIO") = b.TextBox12.Text & " " & b.TextBox14.Text & " " & b.TextBox13.Text
                                           card("OTP") = b.TextBox28.Text
                                           drugs = b.DataSet1.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("TN") & " " & r("SL_ALL"))).ToList()
                                           f.DialogResult = DialogResult.OK
                                       End Sub)

        ' Line "2301 000002" is the unmatched prescription (status 0) with error type 12.
        SelectLine(fm, "2301 000002")
        Dialogs.Answer(Sub() fm.ПодробноToolStripMenuItem.PerformClick(), read)
        Assert.Equal("Петрова Анна Сергеевна", card("FIO"))
        Assert.Equal("ГБУЗ ГП №2 г. Краснодара", card("LPU"))
        Assert.Equal("г. Краснодар", card("MO"))
        Assert.Equal("Инсулиннезависимый сахарный диабет", card("DS"))
        Assert.Equal("ООО ""Фарма-Юг"", аптека №22", card("APT"))
        Assert.Equal("12 Пациент не найден в регистре", card("ERR"))
        Assert.Equal("Петрова Анна Сергеевна", card("FIO"))
        ' Slashes are replaced so the check holds whichever date separator the culture uses.
        Assert.Equal("03.10.2026", card("OTP").Replace("/", "."))
        ' Commas are replaced for the same reason with the decimal separator, so 430 reads as
        ' "430.00".
        Assert.Equal({"Метформин табл. 500 мг №60 430.00"}, drugs.Select(Function(d) d.Replace(",", ".")))
        ' OK puts the whole register back (no filter chosen) at the same line.
        Assert.Equal(4, fm.BindingSource5.Count)
        Assert.Equal("Полный реестр рецептов", fm.Label2.Text)
        ' Position 2 is the line that was selected before Подробно.
        Assert.Equal(2, fm.BindingSource5.Position)

        ' Drug code 1002 picks one of the two "2301 000001" lines. The card still lists both drugs
        ' of that prescription and shows no error text.
        SelectLine(fm, "2301 000001", 1002)
        Dialogs.Answer(Sub() fm.ПодробноToolStripMenuItem.PerformClick(), read)
        Assert.Equal(2, drugs.Count)
        Assert.Equal("", card("ERR").Trim())

        ' With no row selected, Подробно only shows a message. With rows 0 and 2 both selected, it
        ' shows a different one.
        fm.DataGridView3.ClearSelection()
        Assert.Contains("Вы не выбрали ни одной строки !", Dialogs.Answer(Sub() fm.ПодробноToolStripMenuItem.PerformClick()))
        fm.DataGridView3.Rows(0).Selected = True
        fm.DataGridView3.Rows(2).Selected = True
        Assert.Contains("Вы выбрали больше одной строки !", Dialogs.Answer(Sub() fm.ПодробноToolStripMenuItem.PerformClick()))
        CloseAll(list)
    End Sub

    <Fact>
    Public Sub FiltrNarrowsByStatusAndByPharmacyAndResetShowsAll()
        Dim list = OpenList()
        Dim fm = OpenResults(list, 0)
        Dim lpus As List(Of String) = Nothing, apteki As List(Of String) = Nothing
        ' The dialog's combo boxes are read first: ComboBox1 holds the LPUs (C_OGRN and name) and
        ' ComboBox2 the pharmacies (FO_OGRN and name). CheckBox1 with RadioButton1 then keeps only
        ' the lines that failed control.
        Dialogs.Answer(Sub() fm.ФильтрToolStripMenuItem1.PerformClick(),
                       New Action(Of Form)(Sub(f)
                                               Dim d = CType(f, REGISTR.FILTRKONTROL)
                                               lpus = d.ComboBox1.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("C_OGRN") & " " & r("M_NAMES"))).ToList()
                                               apteki = d.ComboBox2.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("FO_OGRN") & " " & r("FO_NAMES"))).ToList()
                                               d.CheckBox1.Checked = True
                                               d.RadioButton1.Checked = True
                                               d.Button1.PerformClick()
                                           End Sub))
        Assert.Equal({"1022301000001 ГБУЗ ГП №1 г. Краснодара", "1022301000002 ГБУЗ ГП №2 г. Краснодара"}, lpus)
        Assert.Equal({"1022300000011 Аптека №11", "1022300000022 Аптека №22"}, apteki)
        Assert.Equal({"2301 000002:0"}, Shown(fm))
        ' view_DS3 and the grid agree: one line, with status 0.
        Assert.Equal(1, fm.view_DS3.Count)
        Assert.Equal("Рецепты не прошедшие контроль", fm.Label2.Text)

        Dialogs.Answer(Sub() fm.ФильтрToolStripMenuItem1.PerformClick(),
                       New Action(Of Form)(Sub(f)
                                               Dim d = CType(f, REGISTR.FILTRKONTROL)
                                               ' CheckBox1 is cleared so the status filter from the
                                               ' first pass is not combined with the pharmacy
                                               ' filter.
                                               d.CheckBox1.Checked = False
                                               d.CheckBox2.Checked = True
                                               d.RadioButton5.Checked = True
                                               ' The pharmacy is chosen by its OGRN value. The
                                               ' three lines of Аптека №11 remain, and TextBox1
                                               ' shows the pharmacy's name.
                                               d.ComboBox2.SelectedValue = "1022300000011"
                                               d.Button1.PerformClick()
                                           End Sub))
        Assert.Equal({"2301 000001:1", "2301 000001:1", "2301 000003:2"}, Shown(fm))
        Assert.True(fm.TextBox1.Visible)
        Assert.Equal("Аптека №11", fm.TextBox1.Text)

        Dialogs.Answer(Sub() fm.ФильтрToolStripMenuItem1.PerformClick(),
                       New Action(Of Form)(Sub(f) CType(f, REGISTR.FILTRKONTROL).Button2.PerformClick()))
        Assert.Equal(4, fm.BindingSource5.Count)
        Assert.False(fm.TextBox1.Visible)
        Assert.Equal("Полный реестр рецептов", fm.Label2.Text)
        CloseAll(list)
    End Sub

    <Fact>
    Public Sub PoiskFindsInTheSortedColumn()
        Dim list = OpenList()
        Dim fm = OpenResults(list, 0)
        ' No sorted column yet: the search asks for one.
        Assert.Contains("Отсортируйте таблицу по колонке", Dialogs.Answer(Sub() fm.ПоискToolStripMenuItem.PerformClick(), Iskat("Сидоров")))

        ' Sorting by surname makes FAM the search column. A hit moves BindingSource5 to that line
        ' and selects its grid row.
        fm.DataGridView3.Sort(fm.FAMDataGridViewTextBoxColumn1, System.ComponentModel.ListSortDirection.Ascending)
        Dialogs.Answer(Sub() fm.ПоискToolStripMenuItem.PerformClick(), Iskat("Сидоров"))
        Assert.Equal("Сидоров", CType(fm.BindingSource5.Current, DataRowView)("FAM"))
        Assert.True(fm.DataGridView3.Rows(fm.BindingSource5.Position).Selected)
        ' A surname absent from register 101 gives the "not found" message.
        Assert.Contains("Заданный параметр не найден !", Dialogs.Answer(Sub() fm.ПоискToolStripMenuItem.PerformClick(), Iskat("Кузнецов")))

        ' With the sum column sorted, the text "много" gives a message that names the column,
        ' "Сумма (руб.)".
        fm.DataGridView3.Sort(fm.DataGridViewTextBoxColumn33, System.ComponentModel.ListSortDirection.Ascending)
        Assert.Contains("Сумма (руб.)", Dialogs.Answer(Sub() fm.ПоискToolStripMenuItem.PerformClick(), Iskat("много")))
        CloseAll(list)
    End Sub

    <Fact>
    Public Sub VyhodClosesTheResults()
        Dim list = OpenList()
        Dim fm = OpenResults(list, 0)
        ' Button1 is Выход. It disposes the results form, but the list stays open until CloseAll.
        fm.Button1.PerformClick()
        Assert.True(fm.IsDisposed)
        Assert.Empty(Application.OpenForms.OfType(Of REGISTR.ReestrRP_podrobno)())
        CloseAll(list)
    End Sub
End Class
