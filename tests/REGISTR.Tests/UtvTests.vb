' Лист утверждения (List_UTV) from Form1's menu against the stub server: the load, Фильтр, Поиск,
' Печать and Выход.
Public Class UtvTests

    Public Sub New()
        ' Only sign-in is needed; every test closes its own list through Button1.
        SignIn("lpu")
    End Sub

    ''' <summary>Opens the list as Form1's menu item does (the load waits behind Pogodite).</summary>
    Private Function OpenList() As REGISTR.List_UTV
        Return Otkryt(Of REGISTR.List_UTV)(Glavnaya.ЛистУтвержденияToolStripMenuItem)
    End Function

    Private Function Shown(list As REGISTR.List_UTV) As List(Of DataRowView)
        ' Rows are read through BindingSource1, so the list reflects any filter set from the
        ' Фильтр dialog.
        Return list.BindingSource1.Cast(Of DataRowView)().ToList()
    End Function

    <Fact>
    Public Sub OpensAsChildWithTheApprovalsJoinedToSpecialistsAndPatients()
        Dim list = OpenList()
        Assert.Same(Glavnaya, list.MdiParent)
        Assert.False(Glavnaya.ЛистУтвержденияToolStripMenuItem.Enabled)
        Dim rows = Shown(list)
        ' The stub serves four approvals, IDs 1 to 4.
        Assert.Equal({1, 2, 3, 4}, rows.Select(Function(r) CInt(r("ID"))))
        ' Approval 3 carries the joined specialist fields (FAM, DOLGN) and the joined patient
        ' fields (SS, FAMP), along with AKT false and STATUS 11.
        Dim withdrawal = rows.Single(Function(r) CInt(r("ID")) = 3)
        Assert.Equal("Иванов", withdrawal("FAM"))
        Assert.Equal("Главный специалист", withdrawal("DOLGN"))
        Assert.False(CBool(withdrawal("AKT")))
        Assert.Equal("123-456-789 64", withdrawal("SS"))
        Assert.Equal("Петрова", withdrawal("FAMP"))
        Assert.Equal(11, withdrawal("STATUS"))
        ' The grid's third row shows the same surname in its FAM column.
        Assert.Equal("Иванов", list.DataGridView1.Rows(2).Cells(list.FAMDataGridViewTextBoxColumn.Index).Value)
        Zakryt(list.Button1)
    End Sub

    <Fact>
    Public Sub FilterShowsOneSpecialistsApprovalsAndAbortShowsAllAgain()
        Dim list = OpenList()
        Dialogs.Answer(Sub() list.ФильтрToolStripMenuItem.PerformClick(),
                       New Action(Of Form)(Sub(f)
                                               ' The surname is padded with spaces, yet the filter
                                               ' still leaves exactly IDs 2 and 4.
                                               CType(f, REGISTR.Filtr_listUTV).TextBox1.Text = " Петрова "
                                               CType(f, REGISTR.Filtr_listUTV).Button1.PerformClick()
                                           End Sub))
        Assert.Equal({2, 4}, Shown(list).Select(Function(r) CInt(r("ID"))))
        Assert.Equal(2, list.View1.Count)
        ' Answering Abort removes the filter, and both BindingSource1 and View1 count all four
        ' rows again.
        Dialogs.Answer(Sub() list.ФильтрToolStripMenuItem.PerformClick(), DialogResult.Abort)
        Assert.Equal(4, Shown(list).Count)
        Assert.Equal(4, list.View1.Count)
        Zakryt(list.Button1)
    End Sub

    <Fact>
    Public Sub SearchFindsTheValueInTheSortedColumn()
        Dim list = OpenList()
        ' The search works on the sorted column, here ID in descending order. A hit shows no
        ' message and moves the current row to ID 3.
        list.DataGridView1.Sort(list.IDDataGridViewTextBoxColumn, System.ComponentModel.ListSortDirection.Descending)
        Dim said = Dialogs.Answer(Sub() list.ПоискToolStripMenuItem.PerformClick(), Iskat("3"))
        Assert.Equal("", said)
        Assert.Equal(3, CInt(CType(list.BindingSource1.Current, DataRowView)("ID")))
        Assert.True(list.DataGridView1.Rows(list.BindingSource1.Position).Selected)
        said = Dialogs.Answer(Sub() list.ПоискToolStripMenuItem.PerformClick(), Iskat("99"))
        Assert.Contains("Заданный параметр не найден !", said)
        ' Text that cannot be an ID gives a type message naming the ID column.
        said = Dialogs.Answer(Sub() list.ПоискToolStripMenuItem.PerformClick(), Iskat("три"))
        Assert.Contains("Не верный тип данных для поиска по колонке - ID !", said)
        Zakryt(list.Button1)
    End Sub

    <Fact>
    Public Sub PrintListsTheRowsShownUnderTheFilter()
        Dim list = OpenList()
        ' Otchet returns the printed report text. With no filter, all three people appear.
        Dim all = Otchet(Sub() list.ПечатьToolStripMenuItem.PerformClick())
        Assert.Contains("Иванов Сергей Петрович", all)
        Assert.Contains("Петрова Ольга Николаевна", all)
        Assert.Contains("Петрова Анна Ивановна", all)
        Dialogs.Answer(Sub() list.ФильтрToolStripMenuItem.PerformClick(),
                       New Action(Of Form)(Sub(f)
                                               CType(f, REGISTR.Filtr_listUTV).TextBox1.Text = "Иванов"
                                               ' Setting DialogResult to OK closes the dialog
                                               ' without Button1, and the filter still applies to
                                               ' the printout.
                                               f.DialogResult = DialogResult.OK
                                           End Sub))
        Dim filtered = Otchet(Sub() list.ПечатьToolStripMenuItem.PerformClick())
        Assert.Contains("Иванов Сергей Петрович", filtered)
        Assert.DoesNotContain("Петрова Ольга Николаевна", filtered)
        Zakryt(list.Button1)
    End Sub

    <Fact>
    Public Sub ExitGivesBackOnlyItsOwnMenuItem()
        Dim list = OpenList()
        ' Регистр is disabled beforehand to show that Выход re-enables only the list's own menu
        ' item.
        Glavnaya.РегистрToolStripMenuItem.Enabled = False
        list.Button1.PerformClick()
        Assert.True(list.IsDisposed)
        Assert.True(Glavnaya.ЛистУтвержденияToolStripMenuItem.Enabled)
        Assert.False(Glavnaya.РегистрToolStripMenuItem.Enabled)
        ' Регистр is restored and Glavnaya closed so the next test starts with a fresh main form
        ' state.
        Glavnaya.РегистрToolStripMenuItem.Enabled = True
        Glavnaya.Close()
    End Sub
End Class
