' Лист утверждения (List_UTV) from Form1's menu against the stub server: the load, Фильтр, Поиск,
' Печать and Выход.
Public Class UtvTests

    Public Sub New()
        SignIn("lpu")
    End Sub

    ''' <summary>Form1, the program's main window (its default instance).</summary>
    Private ReadOnly Property Main As REGISTR.Form1
        Get
            Return REGISTR.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>Opens the list as Form1's menu item does (the load waits behind Pogodite).</summary>
    Private Function OpenList() As REGISTR.List_UTV
        Main.Show()
        Main.ЛистУтвержденияToolStripMenuItem.PerformClick()
        Return Application.OpenForms.OfType(Of REGISTR.List_UTV)().Single()
    End Function

    Private Sub CloseList(list As REGISTR.List_UTV)
        list.Button1.PerformClick()
        Main.Close()
    End Sub

    Private Function Shown(list As REGISTR.List_UTV) As List(Of DataRowView)
        Return list.BindingSource1.Cast(Of DataRowView)().ToList()
    End Function

    ''' <summary>A reply that types value into the Find dialog and presses "Найти".</summary>
    Private Function Typed(value As String) As Action(Of Form)
        Return Sub(f)
                   CType(f, REGISTR.Find).TextBox1.Text = value
                   CType(f, REGISTR.Find).Button1.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' The program finds its templates next to the program that runs (Application.StartupPath,
    ''' here the test runner's folder): puts the build's copy there.
    ''' </summary>
    Friend Shared Sub Template(name As String)
        Dim built = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(REGISTR.Form1).Assembly.CodeBase).LocalPath), name)
        IO.File.Copy(built, IO.Path.Combine(Application.StartupPath, name), True)
    End Sub

    Private Function Printed(list As REGISTR.List_UTV) As String
        Template("ListUTV.frx")
        Dim text As String = Nothing
        Dialogs.Answer(Sub() list.ПечатьToolStripMenuItem.PerformClick(),
                       New Action(Of Form)(Sub(f)
                                               text = f.Controls.OfType(Of TextBox)().Single().Text
                                               f.DialogResult = DialogResult.Cancel
                                           End Sub))
        Return text
    End Function

    <Fact>
    Public Sub OpensAsChildWithTheApprovalsJoinedToSpecialistsAndPatients()
        Dim list = OpenList()
        Assert.Same(Main, list.MdiParent)
        Assert.False(Main.ЛистУтвержденияToolStripMenuItem.Enabled)
        Dim rows = Shown(list)
        Assert.Equal({1, 2, 3, 4}, rows.Select(Function(r) CInt(r("ID"))))
        Dim withdrawal = rows.Single(Function(r) CInt(r("ID")) = 3)
        Assert.Equal("Иванов", withdrawal("FAM"))
        Assert.Equal("Главный специалист", withdrawal("DOLGN"))
        Assert.False(CBool(withdrawal("AKT")))
        Assert.Equal("123-456-789 01", withdrawal("SS"))
        Assert.Equal("Кузнецова", withdrawal("FAMP"))
        Assert.Equal(11, withdrawal("STATUS"))
        CloseList(list)
    End Sub

    <Fact>
    Public Sub FilterShowsOneSpecialistsApprovalsAndAbortShowsAllAgain()
        Dim list = OpenList()
        Dialogs.Answer(Sub() list.ФильтрToolStripMenuItem.PerformClick(),
                       New Action(Of Form)(Sub(f)
                                               CType(f, REGISTR.Filtr_listUTV).TextBox1.Text = " Петрова "
                                               CType(f, REGISTR.Filtr_listUTV).Button1.PerformClick()
                                           End Sub))
        Assert.Equal({2, 4}, Shown(list).Select(Function(r) CInt(r("ID"))))
        Assert.Equal(2, list.View1.Count)
        Dialogs.Answer(Sub() list.ФильтрToolStripMenuItem.PerformClick(), DialogResult.Abort)
        Assert.Equal(4, Shown(list).Count)
        Assert.Equal(4, list.View1.Count)
        CloseList(list)
    End Sub

    <Fact>
    Public Sub SearchFindsTheValueInTheSortedColumn()
        Dim list = OpenList()
        list.DataGridView1.Sort(list.IDDataGridViewTextBoxColumn, System.ComponentModel.ListSortDirection.Descending)
        Dim said = Dialogs.Answer(Sub() list.ПоискToolStripMenuItem.PerformClick(), Typed("3"))
        Assert.Equal("", said)
        Assert.Equal(3, CInt(CType(list.BindingSource1.Current, DataRowView)("ID")))
        Assert.True(list.DataGridView1.Rows(list.BindingSource1.Position).Selected)
        said = Dialogs.Answer(Sub() list.ПоискToolStripMenuItem.PerformClick(), Typed("99"))
        Assert.Contains("Заданный параметр не найден !", said)
        said = Dialogs.Answer(Sub() list.ПоискToolStripMenuItem.PerformClick(), Typed("три"))
        Assert.Contains("Не верный тип данных для поиска по колонке - ID !", said)
        CloseList(list)
    End Sub

    <Fact>
    Public Sub PrintListsTheRowsShownUnderTheFilter()
        Dim list = OpenList()
        Dim all = Printed(list)
        Assert.Contains("Иванов Сергей Петрович", all)
        Assert.Contains("Петрова Ольга Николаевна", all)
        Assert.Contains("Кузнецова Анна Сергеевна", all)
        Dialogs.Answer(Sub() list.ФильтрToolStripMenuItem.PerformClick(),
                       New Action(Of Form)(Sub(f)
                                               CType(f, REGISTR.Filtr_listUTV).TextBox1.Text = "Иванов"
                                               f.DialogResult = DialogResult.OK
                                           End Sub))
        Dim filtered = Printed(list)
        Assert.Contains("Иванов Сергей Петрович", filtered)
        Assert.DoesNotContain("Петрова", filtered)
        CloseList(list)
    End Sub

    <Fact>
    Public Sub ExitGivesBackOnlyItsOwnMenuItem()
        Dim list = OpenList()
        Main.РегистрToolStripMenuItem.Enabled = False
        list.Button1.PerformClick()
        Assert.True(list.IsDisposed)
        Assert.True(Main.ЛистУтвержденияToolStripMenuItem.Enabled)
        Assert.False(Main.РегистрToolStripMenuItem.Enabled)
        Main.РегистрToolStripMenuItem.Enabled = True
        Main.Close()
    End Sub
End Class
