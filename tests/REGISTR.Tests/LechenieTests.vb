' LECHENIE ("Планы лечения пациентов"), opened from Form1's menu, against the stub server. Seed:
' five included patients (MO 1: IDs 1, 2 at clinic 10001, 3 at 10002; MO 2: 4; MO 3: 5), one excluded (6).
Public Class LechenieTests
    Implements IDisposable

    Private Function Otkryt(login As String) As REGISTR.LECHENIE
        SignIn(login)
        REGISTR.My.MyProject.Forms.Form1.Show()
        Assert.Equal("", Dialogs.Answer(Sub() REGISTR.My.MyProject.Forms.Form1.РегистрToolStripMenuItem.PerformClick()))
        Return Application.OpenForms.OfType(Of REGISTR.LECHENIE)().Single()
    End Function

    Private Shared Function Ids(f As REGISTR.LECHENIE) As Long()
        Return f.BindingSource1.Cast(Of DataRowView)().Select(Function(r) CLng(r("ID"))).OrderBy(Function(i) i).ToArray()
    End Function

    ''' <summary>Fills the filter dialog (surname, sex) and presses one of its buttons.</summary>
    Private Shared Function Filtr(fam As String, w As String, knopka As Integer) As Action(Of Form)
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

    ''' <summary>Types the value into the search dialog and presses "Найти".</summary>
    Friend Shared Function Iskat(znach As String) As Action(Of Form)
        Return Sub(d)
                   CType(d, REGISTR.Find).TextBox1.Text = znach
                   CType(d, REGISTR.Find).Button1.PerformClick()
               End Sub
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.OfType(Of REGISTR.LECHENIE)().ToList()
            f.Close()
        Next
        Dialogs.Answer(Sub() REGISTR.My.MyProject.Forms.Filtr_LECHENIE.ShowDialog(), Filtr("", "", 2))
    End Sub

    <Fact>
    Public Sub OpenForTheRegionShowsEveryMoAndClinicAndTheIncludedPatients()
        Dim f = Otkryt("uprav")
        Assert.False(REGISTR.My.MyProject.Forms.Form1.РегистрToolStripMenuItem.Enabled)
        Assert.Equal({"Краснодарский край", "г. Краснодар", "г. Сочи", "Абинский район"}, f.TreeView1.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
        Assert.Equal(2, f.TreeView1.Nodes(1).Nodes.Count)
        Assert.Same(f.TreeView1.Nodes(0), f.TreeView1.SelectedNode)
        Assert.Equal({1L, 2, 3, 4, 5}, Ids(f))
    End Sub

    <Fact>
    Public Sub OpenForAClinicShowsItsMoWithOnlyThatClinicAndFiltersByTheMo()
        Dim f = Otkryt("lpu")
        Assert.Equal(2, f.TreeView1.Nodes.Count)
        Assert.Equal({"ГБУЗ ГП №1 г. Краснодара"}, f.TreeView1.Nodes(1).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
        Assert.Equal({1L, 2, 3}, Ids(f))
        Assert.Equal("ГБУЗ ГП №1 г. Краснодара", REGISTR.LECHENIE.LPU_Name)
        Assert.Equal("г. Краснодар", REGISTR.LECHENIE.MO_Name_fakt)
    End Sub

    <Fact>
    Public Sub TreeNodeFiltersByMoOrClinicJoinedWithTheDialogsCondition()
        Dim f = Otkryt("uprav")
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1).Nodes(1)
        Assert.Equal({3L}, Ids(f))
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(0)
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("", "Ж", 1))
        Assert.Equal({2L, 4}, Ids(f))
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1)
        Assert.Equal({2L}, Ids(f))
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1).Nodes(0)
        Assert.Equal({2L}, Ids(f))
    End Sub

    <Fact>
    Public Sub FilterThenTreeNodeThenFilterAgainShowsTheNodesRowsMeetingTheNewCondition()
        Dim f = Otkryt("uprav")
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("", "М", 1))
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(1)
        Assert.Equal({1L, 3}, Ids(f))
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("", "Ж", 1))
        Assert.Equal({2L}, Ids(f))
    End Sub

    <Fact>
    Public Sub FilterDialogAppliesOnOkResetsOnAbortAndLeavesOnCancel()
        Dim f = Otkryt("uprav")
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("Ку", "", 1))
        Assert.Equal({4L}, Ids(f))
        Assert.Equal("Фамилия: Ку* ", f.Label1.Text)
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("Ив", "", 3))
        Assert.Equal({4L}, Ids(f))
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("", "", 2))
        Assert.Equal({1L, 2, 3, 4, 5}, Ids(f))
        Assert.Equal("", REGISTR.My.MyProject.Forms.Filtr_LECHENIE.w_filtr)
        Assert.Equal("", f.Label1.Text)
    End Sub

    <Fact>
    Public Sub FilterAbortUnderAnMoKeepsTheMoCondition()
        Dim f = Otkryt("mlpu")
        Assert.Equal({1L, 2, 3}, Ids(f))
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("Пет", "", 1))
        Assert.Equal({2L}, Ids(f))
        Dialogs.Answer(Sub() f.ФильтрToolStripMenuItem.PerformClick(), Filtr("", "", 2))
        Assert.Equal({1L, 2, 3}, Ids(f))
    End Sub

    <Fact>
    Public Sub SearchFindsTheValueInTheSortedColumnOrSaysWhy()
        Dim f = Otkryt("uprav")
        f.DataGridView1.Sort(f.DataGridView1.Columns(5), System.ComponentModel.ListSortDirection.Ascending)
        Dialogs.Answer(Sub() f.ПоискToolStripMenuItem.PerformClick(), Iskat("Смирнов"))
        Assert.Equal(5L, CLng(CType(f.BindingSource1.Current, DataRowView)("ID")))
        Dim said = Dialogs.Answer(Sub() f.ПоискToolStripMenuItem.PerformClick(), Iskat("Нет такого"))
        Assert.Contains("Заданный параметр не найден", said)
        f.DataGridView1.Sort(f.DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        said = Dialogs.Answer(Sub() f.ПоискToolStripMenuItem.PerformClick(), Iskat("abc"))
        Assert.Contains("Не верный тип данных для поиска по колонке - ID", said)
    End Sub

    <Fact>
    Public Sub PlanShowsTheSelectedPatientsNosologyDiagnosisStandardAndPlan()
        Dim f = Otkryt("uprav")
        f.DataGridView1.ClearSelection()
        Assert.Contains("Вы не выбрали ни одной строки", Dialogs.Answer(Sub() f.ПланЛеченияToolStripMenuItem.PerformClick()))
        f.DataGridView1.Rows(1).Selected = True
        Dim shown As String() = Nothing
        Dialogs.Answer(Sub() f.ПланЛеченияToolStripMenuItem.PerformClick(),
                       New Action(Of Form)(Sub(d)
                           shown = CType(d, REGISTR.Plan).DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value) & "=" & CStr(r.Cells(1).Value)).ToArray()
                           d.DialogResult = DialogResult.Cancel
                       End Sub))
        Assert.Equal(2, REGISTR.LECHENIE.idp)
        Assert.Contains("Пациент=Петрова Мария Сергеевна", shown)
        Assert.Contains("Нозология=6 Рассеянный склероз", shown)
        Assert.Contains("Диагноз (МКБ-10)=G35", shown)
        Assert.Contains("Стандарт=ST-35-02", shown)
        Assert.Contains("План лечения=2", shown)
    End Sub

    <Fact>
    Public Sub RefreshReloadsThePatientsAndExitReenablesTheMenu()
        Dim f = Otkryt("lpu")
        REGISTR.LECHENIE.DOP_Persona.Clear()
        Assert.Empty(Ids(f))
        f.Button1.PerformClick()
        Assert.Equal({1L, 2, 3}, Ids(f))
        f.Button2.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(REGISTR.My.MyProject.Forms.Form1.РегистрToolStripMenuItem.Enabled)
    End Sub
End Class
