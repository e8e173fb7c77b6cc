' Prescription control (Kontrol, "Контроль отпущенных рецептов") as Form1 opens it, against the
' stub server, with the pharmacy's P and L files from tests/REGISTR.Tests/data.
Public Class KontrolTests

    Friend Shared ReadOnly Folder As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "data"))

    Public Sub New()
        UseTestServer()
    End Sub

    Friend Shared ReadOnly Property Glavnaya As REGISTR.Form1
        Get
            Return REGISTR.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>Signs in and opens Kontrol from Form1's menu.</summary>
    Friend Shared Function Otkryt() As REGISTR.Kontrol
        SignIn("tfoms")
        Glavnaya.Show()
        Glavnaya.КонтрольОтпущенныхРецептовToolStripMenuItem.PerformClick()
        Return Application.OpenForms.OfType(Of REGISTR.Kontrol)().Single()
    End Function

    ''' <summary>The controls of a form, nested ones too.</summary>
    Friend Shared Iterator Function Vse(c As Control) As IEnumerable(Of Control)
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
        Dim queue As New Queue(Of String)(names)
        Return Sub(f)
                   Vybrat(f, queue.Dequeue())
                   Dim hidden = False
                   AddHandler f.VisibleChanged, Sub() hidden = hidden OrElse Not f.Visible
                   Dim timer As New Timer With {.Interval = 50}
                   AddHandler timer.Tick,
                       Sub()
                           If hidden AndAlso f.Visible AndAlso queue.Count > 0 Then
                               hidden = False
                               Vybrat(f, queue.Dequeue())
                           End If
                           If queue.Count = 0 Then timer.Dispose()
                       End Sub
                   If queue.Count > 0 Then timer.Start()
               End Sub
    End Function

    ''' <summary>Types this file of the data folder into the file dialog and presses Open.</summary>
    Private Shared Sub Vybrat(f As Form, name As String)
        Vse(f).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = IO.Path.Combine(Folder, name)
        Vse(f).OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
    End Sub

    ''' <summary>
    ''' The program finds its templates next to the program that runs (Application.StartupPath,
    ''' here the test runner's folder): puts the build's copy there.
    ''' </summary>
    Friend Shared Sub Shablon(name As String)
        Dim built = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(REGISTR.Form1).Assembly.CodeBase).LocalPath), name)
        IO.File.Copy(built, IO.Path.Combine(Application.StartupPath, name), True)
    End Sub

    ''' <summary>The reply to N_FO: the register's number and date.</summary>
    Friend Shared Function Nomer(num As String, d As Date) As Action(Of Form)
        Return Sub(f)
                   Dim n = CType(f, REGISTR.N_FO)
                   n.MaskedTextBox1.Text = num
                   n.DateTimePicker1.Value = d
                   n.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>The reply to a report window: keeps its text in Pechat and closes it.</summary>
    Friend Shared Pechat As String
    Friend Shared ReadOnly Prochitat As Action(Of Form) =
        Sub(f)
            Pechat = f.Controls(0).Text
            f.Close()
        End Sub

    ''' <summary>A register number no run has stored yet.</summary>
    Friend Shared Function NovyNomer() As String
        Return CStr(New Random().Next(1000, 99999999))
    End Function

    ''' <summary>"Считать реестр" with P1.dbf and L1.dbf, number num; returns what the messages said.</summary>
    Friend Shared Function Schitat(k As REGISTR.Kontrol, num As String) As String
        Return Dialogs.Answer(Sub() k.Button1.PerformClick(), DialogResult.OK, Faily("P1.dbf", "L1.dbf"), DialogResult.OK, DialogResult.OK, Nomer(num, #12/1/2026#))
    End Function

    ''' <summary>Reads P1/L1 as register num and runs "Контроль".</summary>
    Friend Shared Function Proverit(num As String) As REGISTR.Kontrol
        Dim k = Otkryt()
        Schitat(k, num)
        Assert.Contains("Проверка реестра рецептов закончена!", Dialogs.Answer(Sub() k.Button2.PerformClick()))
        Return k
    End Function

    ''' <summary>The result lines of one prescription.</summary>
    Friend Shared Function Stroki(k As REGISTR.Kontrol, snlr As String) As DataRow()
        Return k.DataSet3.DataTable1.Select("SN_LR='" & snlr & "'")
    End Function

    <Fact>
    Public Sub OpensAsMdiChildWithTheServicesAndPharmaciesAndGivesTheMenuItemBackOnExit()
        Dim k = Otkryt()
        Assert.Same(Glavnaya, k.MdiParent)
        Assert.False(Glavnaya.КонтрольОтпущенныхРецептовToolStripMenuItem.Enabled)
        Assert.Equal(REGISTR.Dopusk.URL & "KONTROL.asmx", REGISTR.Kontrol.WebServiceKONTROL.Url)
        Assert.Equal(New Object() {"Аптека №1", "Аптека №2"}, REGISTR.Kontrol.APTEKA.TAPT.Rows.Cast(Of DataRow).Select(Function(a) a("FO_NAMES")).ToArray())
        k.Button10.PerformClick()
        Assert.True(k.IsDisposed)
        Assert.True(Glavnaya.КонтрольОтпущенныхРецептовToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub ReadsThePharmacyFilesAndAsksTheRegisterNumberThenResetClearsThem()
        Dim k = Otkryt()
        Try
            Dim num = NovyNomer()
            Assert.Contains("Файлы загружены успешно!", Schitat(k, num))
            Assert.Equal(2, k.DataSet21.Table.Count)
            Assert.Equal(4, k.DataSet11.Table.Count)
            Assert.Equal("Сидоров", k.DataSet21.Table.Select("SS='345-678-901 23'")(0)("FAM"))
            Assert.Equal(350.5D, CDec(k.DataSet11.Table.Rows(0)("SL_ALL")))
            Assert.Equal(num, k.MaskedTextBox6.Text)
            Assert.Equal("01.12.2026", k.MaskedTextBox5.Text)
            Assert.Equal("Основной", k.MaskedTextBox4.Text)
            Assert.True(k.rezvhod)

            k.Button6.PerformClick()
            Assert.Equal(0, k.DataSet11.Table.Count)
            Assert.Equal(0, k.DataSet21.Table.Count)
            Assert.Equal("", k.MaskedTextBox6.Text)
            Assert.False(k.rezvhod)
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub APatientFileWithABadSnilsIsRefused()
        Dim k = Otkryt()
        Try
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
            Shablon("aktpriem.frx")
            Dialogs.Answer(Sub() k.Button4.PerformClick(), Prochitat)
            Dim text = Pechat
            Assert.Contains("ТФОМС Краснодарского края принял от ГУП КК «Кубаньфармация» реестр № " & num & " от 01.12.2026 (Основной)", text)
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
            Assert.Equal(4, k.DataSet3.DataTable1.Rows.Count)
            For Each line In Stroki(k, "2301 000001")
                Assert.Equal(1, line("STATUS"))
                Assert.True(IsDBNull(line("ERR_TYPE")))
            Next
            Assert.Equal("Метформин, табл. 850 мг №60", Stroki(k, "2301 000001")(1)("TN"))
            Dim unknown = Stroki(k, "2301 000002").Single()
            Assert.Equal(0, unknown("STATUS"))
            Assert.Equal("12", unknown("ERR_TYPE"))
            Dim diagnosis = Stroki(k, "2301 000003").Single()
            Assert.Equal(0, diagnosis("STATUS"))
            Assert.Equal("11", diagnosis("ERR_TYPE"))
            ' The new register is numbered after the stored ones, and so are its rows.
            Dim stored = REGISTR.Kontrol.reestr.REESTRAPT.Rows.Cast(Of DataRow).Max(Function(r) CInt(r("ID")))
            Assert.Equal(stored + 1, REGISTR.Kontrol.ID_REESTR)
            Dim rows = k.APT_RP.APT_RP_L.Rows.Cast(Of DataRow).Where(Function(r) r("ID_REESTR") = REGISTR.Kontrol.ID_REESTR).ToList()
            Assert.Equal(4, rows.Count)
            Assert.True(rows(0)("ID") > k.APT_RP.APT_RP_L.Rows.Cast(Of DataRow).Where(Function(r) r("ID_REESTR") <> REGISTR.Kontrol.ID_REESTR).Max(Function(r) CLng(r("ID"))))
            Assert.Equal("LightPink", CObj(k.DataGridView3.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = "2301 000002").Cells(0).Style).BackColor.Name)
        Finally
            k.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ControlRefusesARegisterNumberAndDateAlreadyStored()
        Dim k = Otkryt()
        Try
            Schitat(k, "100")
            k.MaskedTextBox5.Text = "01.11.2026"
            Dim said = Dialogs.Answer(Sub() k.Button2.PerformClick(), DialogResult.OK, DialogResult.Cancel)
            Assert.Contains("Реестр рецептов с номером №  100   и датой 01.11.2026 существует в централизованной базе!", said)
            Assert.Contains("Ввод информации об исходных реестрах отменен пользователем !", said)
            Assert.Equal(0, k.DataSet3.DataTable1.Rows.Count)
            Assert.Equal(0, k.DataSet11.Table.Count)
        Finally
            k.Close()
        End Try
    End Sub
End Class
