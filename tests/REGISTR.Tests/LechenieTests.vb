' LECHENIE ("Планы лечения пациентов"), opened from Form1's menu, against the stub server: it lists
' the register's patients in status 40, which other tests may change (the seed's 20-24 with their
' plans; 4 and 16; those Form2 includes or reg_otkrepl attaches).
Public Class LechenieTests
    Implements IDisposable

    ''' <summary>
    ''' Signing in first makes the form open under that login's session. Every test in this class
    ''' gets its form through this helper.
    ''' </summary>
    Private Function Otkryt(login As String) As REGISTR.LECHENIE
        SignIn(login)
        Return Dialogs.Otkryt(Of REGISTR.LECHENIE)(Glavnaya.РегистрToolStripMenuItem, DialogResult.OK)
    End Function

    ''' <summary>The IDs of the register's patients in status 40 (as Form2 shows them for uprav) for which keep is true.</summary>
    Friend Shared Function Vkluchennye(keep As Func(Of REGISTR.localhost7.REGPERSONA1.REG_PERSONARow, Boolean)) As Long()
        ' The whole register is read from the server on each call, so the expected IDs follow
        ' whatever other tests have changed. The IDs are sorted ascending, so comparing them with
        ' Ids(...) through Assert.Equal also requires the form to list its rows in that order.
        Return Form2Tests.Server().REGPERSONA_GET().REG_PERSONA.Cast(Of REGISTR.localhost7.REGPERSONA1.REG_PERSONARow)().Where(Function(p) p.STATUS = 40 AndAlso keep(p)).Select(Function(p) p.ID).OrderBy(Function(i) i).ToArray()
    End Function

    ''' <summary>Fills the filter dialog (surname, sex) and presses one of its buttons.</summary>
    Private Shared Function Filtr(fam As String, w As String, knopka As Integer) As Action(Of Form)
        ' Returns the steps as an action instead of running them, so Dialogs.Answer can run them
        ' on the dialog once it is shown. As the tests below show, 1 applies the filter, 2 resets
        ' it and 3 leaves it unchanged. Any other value fills the fields but presses nothing.
        Return Sub(f)
                   Dim d = CType(f, REGISTR.FiltrRegistra)
                   d.TextBox1.Text = fam
                   d.ComboBox1.Text = w
                   Select Case knopka
                       Case 1 : d.Button1.PerformClick()
                       Case 2 : d.Button2.PerformClick()
                       Case 3 : d.Button3.PerformClick()
                   End Select
               End Sub
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ZakrytVse(Of REGISTR.LECHENIE)()
        Dialogs.Answer(Sub() REGISTR.My.MyProject.Forms.Filtr_LECHENIE.ShowDialog(), Filtr("", "", 2))
    End Sub

    <Fact>
    Public Sub OpenForTheRegionShowsEveryMoAndClinicAndTheIncludedPatients()
        Dim f = Otkryt("uprav")
        Assert.False(Glavnaya.РегистрToolStripMenuItem.Enabled)
        ' The region comes first, then one node per MO, in this order.
        Assert.Equal({"Краснодарский край", "г. Краснодар", "г. Сочи", "Абинский район"}, f.TreeView1.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
        Assert.Equal(2, f.TreeView1.Nodes(1).Nodes.Count)
        ' The form opens with the region node selected, so no MO condition applies yet. That is
        ' why the list equals Vkluchennye(True).
        Assert.Same(f.TreeView1.Nodes(0), f.TreeView1.SelectedNode)
        Assert.Equal(Vkluchennye(Function(p) True), Ids(f.BindingSource1))
        ' The first argument is the superset: all seven seed IDs must be shown, while other tests
        ' may add more.
        Assert.Subset(New HashSet(Of Long)(Ids(f.BindingSource1)), New HashSet(Of Long)({4L, 16, 20, 21, 22, 23, 24}))
    End Sub

    <Fact>
    Public Sub OpenForAClinicShowsItsMoWithOnlyThatClinicAndFiltersByTheMo()
        Dim f = Otkryt("lpu")
        Assert.Equal(2, f.TreeView1.Nodes.Count)
        Assert.Equal({"ГБУЗ ГП №1 г. Краснодара"}, f.TreeView1.Nodes(1).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
        ' For "lpu" the rows are narrowed by MO "1", not by MCOD. PersonaMzsrTests narrows the
        ' same login by MCOD "10001".
        Assert.Equal(Vkluchennye(Function(p) p.MO = "1"), Ids(f.BindingSource1))
        ' Both names are Shared, so they keep the values from the last opening.
        Assert.Equal("ГБУЗ ГП №1 г. Краснодара", REGISTR.LECHENIE.LPU_Name)
        Assert.Equal("г. Краснодар", REGISTR.LECHENIE.MO_Name_fakt)
    End Sub

    <Fact>
    Public Sub TreeNodeFiltersByMoOrClinicJoinedWithTheDialogsCondition()
        Dim f = Otkryt("uprav")
        ' The second clinic under the first MO narrows the rows by its MCOD, "10002".
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1).Nodes(1)
        Assert.Equal(Vkluchennye(Function(p) p.MCOD = "10002"), Ids(f.BindingSource1))
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(0)
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("", "Ж", 1))
        Assert.Equal(Vkluchennye(Function(p) p.W = "Ж"), Ids(f.BindingSource1))
        ' Moving to the MO node keeps the sex condition and adds the MO's condition to it.
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1)
        Assert.Equal(Vkluchennye(Function(p) p.W = "Ж" AndAlso p.MO = "1"), Ids(f.BindingSource1))
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1).Nodes(0)
        Assert.Equal(Vkluchennye(Function(p) p.W = "Ж" AndAlso p.MCOD = "10001"), Ids(f.BindingSource1))
        ' Button2 drops only the dialog's condition. The selected clinic node's MCOD condition
        ' stays.
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("", "", 2))
        Assert.Equal(Vkluchennye(Function(p) p.MCOD = "10001"), Ids(f.BindingSource1))
        ' Applying an empty filter leaves just the node's condition, the same result as a reset.
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("", "", 1))
        Assert.Equal(Vkluchennye(Function(p) p.MCOD = "10001"), Ids(f.BindingSource1))
    End Sub

    <Fact>
    Public Sub FilterThenTreeNodeThenFilterAgainShowsTheNodesRowsMeetingTheNewCondition()
        Dim f = Otkryt("uprav")
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("", "М", 1))
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1)
        Assert.Equal(Vkluchennye(Function(p) p.MO = "1" AndAlso p.W = "М"), Ids(f.BindingSource1))
        ' The second filter replaces the sex condition instead of adding to it, or М and Ж
        ' together would match nobody.
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("", "Ж", 1))
        Assert.Equal(Vkluchennye(Function(p) p.MO = "1" AndAlso p.W = "Ж"), Ids(f.BindingSource1))
    End Sub

    <Fact>
    Public Sub FilterDialogAppliesOnOkResetsOnAbortAndLeavesOnCancel()
        Dim f = Otkryt("uprav")
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("Ку", "", 1))
        Assert.Equal({4L, 23}, Ids(f.BindingSource1))
        ' The surname condition is shown as a prefix with an asterisk and a trailing space.
        Assert.Equal("Фамилия: Ку* ", f.Label1.Text)
        ' Button3 ignores the new text, so the list stays at 4 and 23.
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("Ив", "", 3))
        Assert.Equal({4L, 23}, Ids(f.BindingSource1))
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("", "", 2))
        Assert.Equal(Vkluchennye(Function(p) True), Ids(f.BindingSource1))
        Assert.Equal("", REGISTR.My.MyProject.Forms.Filtr_LECHENIE.w_filtr)
        Assert.Equal("", f.Label1.Text)
    End Sub

    <Fact>
    Public Sub FilterAbortUnderAnMoKeepsTheMoCondition()
        Dim f = Otkryt("mlpu")
        Assert.Equal(Vkluchennye(Function(p) p.MO = "1"), Ids(f.BindingSource1))
        ' Under "mlpu" the form starts narrowed to MO "1". Resetting after a surname filter
        ' returns to that MO list, not to the whole register.
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("Пет", "", 1))
        Assert.Equal(Vkluchennye(Function(p) p.MO = "1" AndAlso p.FAM.StartsWith("Пет")), Ids(f.BindingSource1))
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("", "", 2))
        Assert.Equal(Vkluchennye(Function(p) p.MO = "1"), Ids(f.BindingSource1))
    End Sub

    <Fact>
    Public Sub SearchFindsTheValueInTheSortedColumnOrSaysWhy()
        Dim f = Otkryt("uprav")
        ' The search looks in the column the grid is sorted by. Column 5 holds surnames, and
        ' "Смирнов" lands on ID 24.
        f.DataGridView1.Sort(f.DataGridView1.Columns(5), System.ComponentModel.ListSortDirection.Ascending)
        Dialogs.Answer(Sub() f.ПоискToolStripMenuItem.PerformClick(), Iskat("Смирнов"))
        Assert.Equal(24L, CLng(CType(f.BindingSource1.Current, DataRowView)("ID")))
        Dim said = Dialogs.Answer(Sub() f.ПоискToolStripMenuItem.PerformClick(), Iskat("Нет такого"))
        Assert.Contains("Заданный параметр не найден", said)
        ' Column 0 is ID. Text that is not a number gives the type message and no search is made.
        f.DataGridView1.Sort(f.DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        said = Dialogs.Answer(Sub() f.ПоискToolStripMenuItem.PerformClick(), Iskat("abc"))
        Assert.Contains("Не верный тип данных для поиска по колонке - ID", said)
    End Sub

    <Fact>
    Public Sub PlanShowsTheSelectedPatientsNosologyDiagnosisStandardAndPlan()
        Dim f = Otkryt("uprav")
        f.DataGridView1.ClearSelection()
        Assert.Contains("Вы не выбрали ни одной строки", Dialogs.Answer(Sub() f.ПланЛеченияToolStripMenuItem.PerformClick()))
        ' Single throws unless exactly one grid row has ID 21 in its first cell.
        f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CLng(r.Cells(0).Value) = 21).Selected = True
        Dim shown As String() = Nothing
        Dialogs.Answer(Sub() f.ПланЛеченияToolStripMenuItem.PerformClick(),
                       New Action(Of Form)(Sub(d)
                           ' The plan rows are captured as "name=value" strings, then the dialog
                           ' is cancelled so the test can go on.
                           shown = CType(d, REGISTR.Plan).DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value) & "=" & CStr(r.Cells(1).Value)).ToArray()
                           d.DialogResult = DialogResult.Cancel
                       End Sub))
        ' The Shared idp keeps the ID of the row chosen for the plan.
        Assert.Equal(21, REGISTR.LECHENIE.idp)
        Assert.Contains("Пациент=Петрова Мария Сергеевна", shown)
        Assert.Contains("Нозология=6 Рассеянный склероз", shown)
        Assert.Contains("Диагноз (МКБ-10)=G35", shown)
        Assert.Contains("Стандарт=ST-35-02", shown)
        Assert.Contains("План лечения=2", shown)
    End Sub

    <Fact>
    Public Sub RefreshReloadsThePatientsAndExitReenablesTheMenu()
        Dim f = Otkryt("lpu")
        ' Clearing the Shared data set empties the grid at once, so the grid is bound to it.
        ' Button1 then reloads the rows from the server.
        REGISTR.LECHENIE.DOP_Persona.Clear()
        Assert.Empty(Ids(f.BindingSource1))
        f.Button1.PerformClick()
        Assert.Equal(Vkluchennye(Function(p) p.MO = "1"), Ids(f.BindingSource1))
        f.Button2.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(Glavnaya.РегистрToolStripMenuItem.Enabled)
    End Sub
End Class
