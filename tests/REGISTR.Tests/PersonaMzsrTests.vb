' PERSONA_MZSR ("Регистр МЗСР РФ"), opened from Form1's menu, against the stub server. As in
' LechenieTests, the register's patients in status 40 (LechenieTests.Vkluchennye).
Public Class PersonaMzsrTests
    Implements IDisposable

    ''' <summary>Leaves the wait dialogs (zagruzka, Pogodite) to the worker that closes them; OK to any other.</summary>
    Private Shared ReadOnly Ozhidat As New Action(Of Form)(Sub(f) If Not TypeOf f Is REGISTR.Ozhidanie Then f.DialogResult = DialogResult.OK)

    ''' <summary>
    ''' Unlike LechenieTests, the dialogs shown while opening are answered with Ozhidat, and a
    ''' different menu item is used.
    ''' </summary>
    Private Function Otkryt(login As String) As REGISTR.PERSONA_MZSR
        SignIn(login)
        Return Dialogs.Otkryt(Of REGISTR.PERSONA_MZSR)(Glavnaya.РегистрToolStripMenuItem1, Ozhidat)
    End Function

    Private Shared Function Vybrat(f As REGISTR.PERSONA_MZSR, id As Long) As REGISTR.PERSONA_MZSR
        ' The form is returned so calls can be chained, as in Vybrat(Otkryt("lpu"), 21).
        f.DataGridView1.ClearSelection()
        ' Single throws unless exactly one row has this ID in its first cell.
        f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CLng(r.Cells(0).Value) = id).Selected = True
        Return f
    End Function

    ''' <summary>
    ''' Filtr_MZSR is the shared default instance. Pressing Button2 resets it so no filter carries
    ''' into the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ZakrytVse(Of REGISTR.PERSONA_MZSR)()
        Dialogs.Answer(Sub() REGISTR.My.MyProject.Forms.Filtr_MZSR.ShowDialog(), New Action(Of Form)(Sub(d) CType(d, REGISTR.FiltrRegistra).Button2.PerformClick()))
    End Sub

    <Fact>
    Public Sub OpenLoadsTheRegisterByCategory()
        Dim f = Otkryt("uprav")
        ' Each opening is closed before the next login. The menu item stays disabled while a form
        ' is open.
        Assert.False(Glavnaya.РегистрToolStripMenuItem1.Enabled)
        Assert.Equal(LechenieTests.Vkluchennye(Function(p) True), Ids(f.BindingSource1))
        Assert.Equal(4, f.TreeView1.Nodes.Count)
        f.Close()

        f = Otkryt("mlpu")
        ' "mlpu" sees MO "1" with both of its clinics, and Печать is hidden for it.
        Assert.Equal(LechenieTests.Vkluchennye(Function(p) p.MO = "1"), Ids(f.BindingSource1))
        Assert.False(f.ПечатьToolStripMenuItem.Visible)
        Assert.Equal({"ГБУЗ ГП №1 г. Краснодара", "ГБУЗ ГП №2 г. Краснодара"}, f.TreeView1.Nodes(1).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
        Assert.Equal("г. Краснодар", REGISTR.PERSONA_MZSR.MO_Name_fakt)
        f.Close()

        f = Otkryt("lpu")
        ' "lpu" is narrowed by MCOD "10001" and sees only its own clinic.
        Assert.Equal(LechenieTests.Vkluchennye(Function(p) p.MCOD = "10001"), Ids(f.BindingSource1))
        Assert.Equal({"ГБУЗ ГП №1 г. Краснодара"}, f.TreeView1.Nodes(1).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
        Assert.Equal("ГБУЗ ГП №1 г. Краснодара", REGISTR.PERSONA_MZSR.LPU_Name)
    End Sub

    <Fact>
    Public Sub TreeAndFilterSetTheGridAndTheReportsView()
        Dim f = Otkryt("uprav")
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1)
        ' Both expected lists are taken before filtering, so they do not depend on the form.
        Dim mo1 = LechenieTests.Vkluchennye(Function(p) p.MO = "1"), zhenshchiny = LechenieTests.Vkluchennye(Function(p) p.MO = "1" AndAlso p.W = "Ж")
        Assert.Equal(mo1, Ids(f.BindingSource1))
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), New Action(Of Form)(Sub(d)
                                                                                               CType(d, REGISTR.FiltrRegistra).ComboBox1.Text = "Ж"
                                                                                               CType(d, REGISTR.FiltrRegistra).Button1.PerformClick()
                                                                                           End Sub))
        Assert.Equal(zhenshchiny, Ids(f.BindingSource1))
        ' view_persona is what the reports read. Its count matching the grid shows the reports
        ' follow the same condition.
        Assert.Equal(zhenshchiny.Length, f.view_persona.Count)
        Assert.Equal("Пол: Ж", f.Label1.Text)
        ' Moving to a clinic node keeps the sex condition.
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1).Nodes(1)
        Assert.Equal(LechenieTests.Vkluchennye(Function(p) p.MCOD = "10002" AndAlso p.W = "Ж"), Ids(f.BindingSource1))
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1)
        ' A reset under the MO node brings back the full MO list.
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), New Action(Of Form)(Sub(d) CType(d, REGISTR.FiltrRegistra).Button2.PerformClick()))
        Assert.Equal(mo1, Ids(f.BindingSource1))
        Assert.Equal(mo1.Length, f.view_persona.Count)
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1).Nodes(1)
        Dim klinika = LechenieTests.Vkluchennye(Function(p) p.MCOD = "10002")
        ' Applying an empty filter under a clinic node keeps the clinic's rows. The reset that
        ' follows keeps them too.
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), New Action(Of Form)(Sub(d) CType(d, REGISTR.FiltrRegistra).Button1.PerformClick()))
        Assert.Equal(klinika, Ids(f.BindingSource1))
        Assert.Equal(klinika.Length, f.view_persona.Count)
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), New Action(Of Form)(Sub(d) CType(d, REGISTR.FiltrRegistra).Button2.PerformClick()))
        Assert.Equal(klinika, Ids(f.BindingSource1))
    End Sub

    <Fact>
    Public Sub FilterThenTreeNodeThenFilterAgainShowsTheNodesRowsMeetingTheNewCondition()
        Dim f = Otkryt("uprav")
        ' This is the same order of steps as in LechenieTests. The second sex replaces the first.
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), New Action(Of Form)(Sub(d)
                                                                                               CType(d, REGISTR.FiltrRegistra).ComboBox1.Text = "М"
                                                                                               CType(d, REGISTR.FiltrRegistra).Button1.PerformClick()
                                                                                           End Sub))
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1)
        Assert.Equal(LechenieTests.Vkluchennye(Function(p) p.MO = "1" AndAlso p.W = "М"), Ids(f.BindingSource1))
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), New Action(Of Form)(Sub(d)
                                                                                               CType(d, REGISTR.FiltrRegistra).ComboBox1.Text = "Ж"
                                                                                               CType(d, REGISTR.FiltrRegistra).Button1.PerformClick()
                                                                                           End Sub))
        Dim zhenshchiny = LechenieTests.Vkluchennye(Function(p) p.MO = "1" AndAlso p.W = "Ж")
        Assert.Equal(zhenshchiny, Ids(f.BindingSource1))
        Assert.Equal(zhenshchiny.Length, f.view_persona.Count)
    End Sub

    <Fact>
    Public Sub SearchFindsTheValueInTheSortedColumn()
        Dim f = Otkryt("uprav")
        ' The search looks in the sorted column. Column 4 holds "2300000000004", which belongs to
        ' ID 23.
        f.DataGridView1.Sort(f.DataGridView1.Columns(4), System.ComponentModel.ListSortDirection.Ascending)
        Dialogs.Answer(Sub() f.ПоискToolStripMenuItem.PerformClick(), Iskat("2300000000004"))
        Assert.Equal(23L, CLng(CType(f.BindingSource1.Current, DataRowView)("ID")))
        Assert.Contains("Заданный параметр не найден", Dialogs.Answer(Sub() f.ПоискToolStripMenuItem.PerformClick(), Iskat("1")))
    End Sub

    <Fact>
    Public Sub DetailsShowTheSelectedPatient()
        ' Patient 21 belongs to clinic 10001, so it is listed for "lpu".
        Dim f = Vybrat(Otkryt("lpu"), 21)
        Dim shown As String() = Nothing
        Dialogs.Answer(Sub() f.ПодробноToolStripMenuItem.PerformClick(),
                       New Action(Of Form)(Sub(d)
                                               shown = CType(d, REGISTR.Podrobno_MZSR).DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value) & "=" & CStr(r.Cells(1).Value)).ToArray()
                                               d.DialogResult = DialogResult.Cancel
                                           End Sub))
        Assert.Equal(21, REGISTR.PERSONA_MZSR.idp)
        Assert.Contains("FAM=Петрова", shown)
        Assert.Contains("N_MZSR=2300000000002", shown)
    End Sub

    <Fact>
    Public Sub ReportsPrintTheTableTheFilteredViewAndTheCard()
        Dim f = Otkryt("uprav")
        Dim text = Otchet(Sub() f.СведенияОКоличествеБольныхToolStripMenuItem.PerformClick(), True)
        Assert.StartsWith("Дизайнер отчета: Сведения о количестве больных", text)
        ' Each row of the table report is printed as fields joined with " | ".
        Assert.Contains("6 | G35 | 1 | 10001 | 2300000000002 | Петрова Мария Сергеевна", text)
        ' Node 2 is г. Сочи. The patient register is titled with the node's name and lists only
        ' that node's rows: Кузнецова is included and Петрова, from MO "1", is left out.
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(2)
        text = Otchet(Sub() f.РеестрПациентовToolStripMenuItem.PerformClick(), True)
        Assert.Contains("Реестр пациентов: г. Сочи", text)
        Assert.Contains("Кузнецова Ольга Николаевна", text)
        Assert.DoesNotContain("Петрова", text)
        ' The card is printed for the selected row, here ID 23.
        Vybrat(f, 23)
        text = Otchet(Sub() f.ПечатьСведенийToolStripMenuItem.PerformClick(), True)
        Assert.Contains("Ф.И.О.: Кузнецова Ольга Николаевна", text)
        Assert.Contains("Пол: Ж Дата рождения: 30.01.1955", text)
        Assert.Contains("Документ: Паспорт гражданина РФ 03 04 123454, выдан ОУФМС России по Краснодарскому краю 15.06.2005", text)
        Assert.Contains("Федеральный регистр: Да Региональный регистр: Нет", text)
        f.DataGridView1.ClearSelection()
        ' With no selected row, printing the card is refused with a message.
        Assert.Contains("Вы не выбрали ни одной строки", Dialogs.Answer(Sub() f.ПечатьСведенийToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub RefreshKeepsTheTreeNodesRowsInTheReportsView()
        Dim f = Otkryt("uprav")
        ' Refreshing under node 2 keeps its MO "2" condition, both in the grid and in the reports'
        ' view.
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(2)
        Dialogs.Answer(Sub() f.Button1.PerformClick(), Ozhidat)
        Assert.Equal(LechenieTests.Vkluchennye(Function(p) p.MO = "2"), Ids(f.BindingSource1))
        Assert.Equal(Ids(f.BindingSource1).Length, f.view_persona.Count)
        Dim text = Otchet(Sub() f.РеестрПациентовToolStripMenuItem.PerformClick(), True)
        Assert.Contains("Реестр пациентов: г. Сочи", text)
        Assert.Contains("Кузнецова Ольга Николаевна", text)
        Assert.DoesNotContain("Петрова", text)
    End Sub

    <Fact>
    Public Sub ExportWritesEveryLoadedPatientIntoACopyOfReg7AndNeverOverwrites()
        ' A new folder named with a GUID means no reg7.dbf exists there before the first export.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "reg7-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim f = Otkryt("mlpu")
        Dim unrz = Form2Tests.Server().REGPERSONA_GET().REG_PERSONA.Cast(Of REGISTR.localhost7.REGPERSONA1.REG_PERSONARow)().Where(Function(p) p.STATUS = 40 AndAlso p.MO = "1").Select(Function(p) p.N_MZSR).OrderBy(Function(n) n).ToArray()
        f.FolderBrowserDialog1.SelectedPath = folder
        Dim vybor = New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.OK)
        ' The last row of the Shared loaded data set is changed, so the server copy is left as it
        ' was.
        Dim last = REGISTR.PERSONA_MZSR.DOP_Persona.REG_PERSONA.Rows(REGISTR.PERSONA_MZSR.DOP_Persona.REG_PERSONA.Count - 1)
        last("STATUS") = 50   ' an excluded patient after included ones
        Dim said = Dialogs.Answer(Sub() f.ВыводВФайлDbfToolStripMenuItem.PerformClick(), vybor, Ozhidat, DialogResult.OK)
        Assert.Contains("Файл успешно записан!", said)
        Dim rows = Prochitat(folder)
        ' The status 50 patient is still written, with S_EDV 0 and no DB_EDV or DATE_RSB.
        Dim excluded = rows.Single(Function(r) CStr(r("UNRZ")) = CStr(last("N_MZSR")))
        Assert.Equal(0D, excluded("S_EDV"))
        Assert.Equal(DBNull.Value, excluded("DB_EDV"))
        Assert.Equal(DBNull.Value, excluded("DATE_RSB"))
        Assert.Equal(unrz, rows.Select(Function(r) CStr(r("UNRZ"))).OrderBy(Function(s) s).ToArray())
        ' The first argument is the superset: the three seed UNRZ values must all be among the
        ' expected ones.
        Assert.Subset(New HashSet(Of String)(unrz), New HashSet(Of String)({"2300000000001", "2300000000002", "2300000000003"}))
        Dim r2 = rows.Single(Function(r) CStr(r("UNRZ")) = "2300000000002")
        Assert.Equal("Петрова", r2("FAM"))
        Assert.Equal("23 000000000002", r2("SN_POL"))
        Assert.Equal(New Date(1975, 7, 1), r2("DR"))
        ' Numeric dBase fields come back as Decimal, hence 3000000D and 1D.
        Assert.Equal(3000000D, r2("OKATO_REG"))
        Assert.Equal(1D, r2("S_EDV"))
        Assert.Equal(New Date(2012, 3, 1), r2("DB_EDV"))
        Assert.Equal(New Date(2012, 3, 1), r2("DATE_RSB"))
        Assert.Equal("G35", r2("MKB"))
        Assert.Equal(Date.Today, r2("DATE_REG7"))

        ' A second export into the same folder shows some message, and the file keeps the same
        ' number of records.
        said = Dialogs.Answer(Sub() f.ВыводВФайлDbfToolStripMenuItem.PerformClick(), vybor, DialogResult.OK)
        Assert.NotEqual("", said)
        Assert.Equal(unrz.Length, Prochitat(folder).Count)
    End Sub

    ''' <summary>The records of folder\reg7.dbf, read through the program's dBase stand-in.</summary>
    Private Shared Function Prochitat(folder As String) As List(Of DataRow)
        ' The connection, command and adapter types are looked up by name in the program's
        ' assembly and used late-bound through Object. The table is named by its file name, and
        ' the folder is the Data Source.
        Dim program = GetType(REGISTR.Form1).Assembly
        Dim connection As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbConnection"))
        connection.ConnectionString = "Data Source=" & folder
        Dim command As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbCommand"))
        command.CommandText = "SELECT * FROM reg7.dbf"
        command.Connection = connection
        Dim adapter As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbDataAdapter"))
        adapter.SelectCommand = command
        Dim data As New DataSet
        adapter.Fill(data)
        Return data.Tables(0).Rows.Cast(Of DataRow).ToList()
    End Function

    <Fact>
    Public Sub RefreshReloadsAndExitReenablesTheMenu()
        Dim f = Otkryt("lpu")
        ' Clearing the Shared data set empties the grid. Button1 reloads clinic 10001's rows, with
        ' Ozhidat answering the wait dialogs.
        REGISTR.PERSONA_MZSR.DOP_Persona.Clear()
        Assert.Empty(Ids(f.BindingSource1))
        Dialogs.Answer(Sub() f.Button1.PerformClick(), Ozhidat)
        Assert.Equal(LechenieTests.Vkluchennye(Function(p) p.MCOD = "10001"), Ids(f.BindingSource1))
        ' Button2 closes the form and enables the menu item again.
        f.Button2.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(Glavnaya.РегистрToolStripMenuItem1.Enabled)
    End Sub
End Class
