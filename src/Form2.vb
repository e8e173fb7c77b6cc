' Shows the patient register in two linked grids: the patients and, below them, the change rows of
' the current patient, all held in the shared Persona dataset. On load, the form points each
' web-service proxy at Dopusk.URL and builds the export table in DataSet1. It then runs one of
' three background workers, chosen by KAT, to fetch Persona while the zagruzka dialog is modal,
' and a shared completion handler swaps the rows in on the form's thread. Search, printing and the
' import of the MZSR RF answer file all work on that same Persona, and the import sends its
' changes back through REGPERSONA_UP.
Imports System.Web.Services.Protocols
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Report1 As FastReport.Report
    Friend WithEvents EnvironmentSettings2 As FastReport.EnvironmentSettings
    Friend WithEvents АвтоматическоеПрисвоениеМЗСРРФИСтатусаИсключенИзРегистраToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BackgroundWorker3 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker4 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Shared proxies, so every Form2 instance uses the same objects; each load sets their
    ''' Credentials and Url again.
    ''' </summary>
    Public Shared WebServiceFEDREG As New localhost2.FEDREG
    Public Shared WebServiceMKB As New localhost4.MKB
    Public Shared WebServicePERSONA As New localhost7.PERSONA
    Public Shared WebServiceTVR As New localhost12.TVR
    Public Shared WebServiceOTKREPLEN As New localhost13.OTKREPLEN
    Public Shared WebServiceD_RIGHT As New localhost14.D_RIGHT
    Public Shared WebServiceUTV As New localhost15.UTV
    Public Shared WebServiceSTATUS_H As New localhost16.STATUS_H

    ''' <summary>
    ''' Shared typed datasets, one per service; here only Persona and TVR_VIA_LPU are filled, by the
    ''' load workers.
    ''' </summary>
    Public Shared FEDREG As New localhost2.FEDREG_KAT1
    Public Shared STATUS_H As New localhost16.STATUS_HISTORY1
    Public Shared LISTUTV As New localhost15.LIST_UTV1

    Public Shared UTV As New localhost15.UTV1
    Public Shared OTKREPLEN As New localhost13.OTKREPLEN1
    Public Shared D_RIGHT As New localhost14.D_RIGHT1


    Public Shared Persona As New localhost7.REGPERSONA1

    Public Shared MONAME As New localhost5.MO_VIAKODMO1

    Public Shared TVR_VIA_LPU As New localhost12.TVR_VIAMCOD1

    Public Shared MKB_VIA_NOZOLOG As New localhost4.MKB_VIANOZOLOG1
    Public Shared MKB_kodmkb As New localhost4.MKB_VIAKODMKB1

    Public Event CellFormatting As System.Windows.Forms.DataGridViewCellFormattingEventHandler

    ''' <summary>
    ''' Enables the Form1 menu item again once this form closes, and empties the tree.
    ''' </summary>
    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Form1.РегистрТекущийToolStripMenuItem.Enabled = True
        TreeView1.Nodes.Clear()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DefaultCredentials sends the Windows identity of the running user, and each Url is
        ' Dopusk.URL with the .asmx name appended, so Dopusk.URL must end with a slash.
        WebServiceFEDREG.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceFEDREG.Url = Dopusk.URL + "FEDREG.asmx"
        WebServiceMKB.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceMKB.Url = Dopusk.URL + "MKB.asmx"
        WebServicePERSONA.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServicePERSONA.Url = Dopusk.URL + "PERSONA.asmx"
        WebServiceTVR.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceTVR.Url = Dopusk.URL + "TVR.asmx"
        WebServiceOTKREPLEN.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceOTKREPLEN.Url = Dopusk.URL + "OTKREPLEN.asmx"
        WebServiceD_RIGHT.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceD_RIGHT.Url = Dopusk.URL + "D_RIGHT.asmx"
        WebServiceUTV.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceUTV.Url = Dopusk.URL + "UTV.asmx"
        WebServiceSTATUS_H.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceSTATUS_H.Url = Dopusk.URL + "STATUS_H.asmx"

        ' The table of the MZSR RF register file (Form2.3's export), one column per field it writes.
        DataSet1.Tables.Add("Table1")
        For Each Pole In New String() {"surname", "name", "patroname", "sex", "birthdate", "sernum_pol_oms", "address",
                "id_docum_type", "ser_docum", "num_docum", "issue_docum", "id_mkb", "inst_code", "dis_register_1",
                "dis_register_2", "ins_account_num", "terr_code", "u_numb_regist_record", "operation_code_id",
                "change_date_out", "inst_code_out", "organ_ispoln_vlast_sf", "head_person", "change_datetime",
                "fcomment", "dis_signed"}
            ' Columns.Add with only a name makes a String column, so every field of the export is
            ' held as text.
            DataSet1.Tables(0).Columns.Add(Pole)
        Next

        ' This call returns only after the wait dialog closes, so the binding below sees the
        ' loaded rows, or the old ones after a cancel or error.
        Zagruzka_Persona()
        ' The designer binds to the DataSet type only: bind the sources, then the grids, to Persona.
        BindingSource2.DataSource = Persona
        BindingSource2.DataMember = "REG_PERSONA"
        REGPERSONAREGPERSONAIZMBindingSource.DataSource = Nothing
        ' The child source is chained to BindingSource2, so the second grid follows whichever
        ' patient is current in the first.
        REGPERSONAREGPERSONAIZMBindingSource.DataSource = BindingSource2
        REGPERSONAREGPERSONAIZMBindingSource.DataMember = "REG_PERSONA_REG_PERSONA_IZM"
        DataGridView1.DataSource = Nothing
        DataGridView1.DataSource = BindingSource2
        DataGridView2.DataSource = Nothing
        DataGridView2.DataSource = REGPERSONAREGPERSONAIZMBindingSource
    End Sub

    ''' <summary>
    ''' Loads Persona for the user's category behind the wait dialog: 0 and 1 the whole register,
    ''' 2 and 4 one MO, 3 one clinic.
    ''' </summary>
    Private Sub Zagruzka_Persona()
        ' The worker starts before ShowDialog, and its completion handler closes zagruzka, which
        ' is what makes ShowDialog return.
        Dim Worker As BackgroundWorker
        Select Case KAT
            Case 0, 1
                Worker = BackgroundWorker4
            Case 2, 4
                Worker = BackgroundWorker2
            Case Else
                Worker = BackgroundWorker3
        End Select
        ' RunWorkerAsync needs an idle worker; a cancelled worker stays busy until its web call
        ' returns.
        Worker.RunWorkerAsync()
        Dim result As DialogResult = zagruzka.ShowDialog()
        If result = Windows.Forms.DialogResult.Cancel Then
            ' CancelAsync only raises CancellationPending; DoWork sees it after the service call
            ' ends, and the completion handler then discards the result.
            Worker.CancelAsync()
            zagruzka.Close()
        End If
    End Sub

    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        ' Runs on a pool thread; the dataset travels to the completion handler in e.Result.
        e.Result = WebServicePERSONA.REGPERSONA_MO(MO)
        If BackgroundWorker2.CancellationPending Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker3_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        e.Result = WebServicePERSONA.REGPERSONA_MCOD(MCOD)
        ' Unlike Persona, TVR_VIA_LPU is cleared and refilled here on the worker thread, before
        ' the cancel check.
        TVR_VIA_LPU.Clear()
        TVR_VIA_LPU.Merge(WebServiceTVR.CallTVR(MCOD))
        If BackgroundWorker3.CancellationPending Then e.Cancel = True
    End Sub

    Private Sub BackgroundWorker4_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker4.DoWork
        ' No filter argument: the whole register is requested.
        e.Result = WebServicePERSONA.REGPERSONA_GET()
        If BackgroundWorker4.CancellationPending Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Persona is bound to the grids, so the loaded rows replace it here, on the form's thread.
    ''' Closing the wait dialog ends its ShowDialog in Zagruzka_Persona.
    ''' </summary>
    Private Sub BackgroundWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted, BackgroundWorker3.RunWorkerCompleted, BackgroundWorker4.RunWorkerCompleted
        ' On an error or a cancel, Persona keeps its previous rows and the exception in e.Error is
        ' not reported.
        If e.Error Is Nothing AndAlso Not e.Cancelled Then
            ' Clearing first makes Persona match the download; Merge alone would keep rows that
            ' the new result no longer has.
            Persona.Clear()
            Persona.Merge(e.Result)
        End If
        ' Runs in every case, so the modal dialog always ends.
        zagruzka.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Zagruzka_Persona()
    End Sub

    Private Sub ПоискToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПоискToolStripMenuItem.Click
        Dim result As DialogResult
        Dim FOR_FORM2 As New Find
        result = FOR_FORM2.ShowDialog()
        Dim str_char As String = ""
        Dim kol As Integer

        If result = Windows.Forms.DialogResult.OK Then
            ' BindingSource.Find needs a property name, taken from the sorted column's
            ' DataPropertyName.
            If DataGridView1.SortedColumn Is Nothing Then
                MsgBox("Отсортируйте таблицу по колонке, в которой нужно искать !", MsgBoxStyle.Exclamation, "Поиск")
                Exit Sub
            End If
            ' Any error up to Exit Sub jumps to the message under label 10. For example, text that
            ' cannot convert to the type of a date column makes Find throw.
            On Error GoTo 10
            ' Searches the column the grid is sorted by, as the other registers do.
            str_char = DataGridView1.Columns(DataGridView1.SortedColumn.Index).DataPropertyName
            ' Returns the index of the first matching row in the BindingSource's sorted list, or
            ' -1 when there is none.
            kol = BindingSource2.Find(str_char, Find.str_find)
            If kol = -1 Then
                MsgBox("Заданный параметр не найден !", MsgBoxStyle.Exclamation, "Поиск")
                Exit Sub
            End If
            BindingSource2.Position = kol
            DataGridView1.ClearSelection()
            ' The BindingSource index is used directly as the grid row index, because
            ' DataGridView1 shows BindingSource2 in the same order.
            DataGridView1.Rows(kol).Selected = True
            Exit Sub
10:
            MsgBox("Не верный тип данных для поиска по колонке - " + str_char + " !", MsgBoxStyle.Critical, "Поиск")
        End If
    End Sub

    ''' <summary>
    ''' Under .NET, AddNew makes the new row current, so that EndEdit commits it; Mono's
    ''' BindingSource leaves the position where it was, so the new row is made current here.
    ''' </summary>
    Private Sub BindingSource2_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles BindingSource2.ListChanged
        ' The IsNew test skips rows added by Merge, which are already committed, so loading data
        ' never moves the position.
        If e.ListChangedType = ListChangedType.ItemAdded AndAlso CType(BindingSource2(e.NewIndex), DataRowView).IsNew Then BindingSource2.Position = e.NewIndex
    End Sub

    Private Sub ПечатьToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПечатьToolStripMenuItem1.Click
        ' Disposes the previous report before replacing it, so only one report object is held.
        If Report1 IsNot Nothing Then Report1.Dispose()
        Report1 = New FastReport.Report
        Report1.Load(Application.StartupPath + "\reestr_persona.frx")
        ' The patients as the grid shows them (its sort), with the place and filter captions.
        Report1.RegisterData(CType(BindingSource2.List, DataView), "persona")
        ' These names must match the parameters declared in reestr_persona.frx.
        Report1.SetParameterValue("label27", Label27.Text)
        Report1.SetParameterValue("label1", Label1.Text)
        Report1.SetParameterValue("label28", Label28.Text)
        Report1.Show()
    End Sub

    ''' <summary>
    ''' Reads MZSR's answer to the exported register (the export's layout, with
    ''' u_numb_regist_record filled): each patient found by SNILS gets its № MZSR RF, a sent
    ''' referral (13, 23) the status 40 "включен", a sent exclusion notice (33) the status 50
    ''' "исключен".
    ''' </summary>
    Private Sub АвтоматическоеПрисвоениеМЗСРРФИСтатусаИсключенИзРегистраToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles АвтоматическоеПрисвоениеМЗСРРФИСтатусаИсключенИзРегистраToolStripMenuItem.Click
        ' Nothing changes if the dialog is cancelled.
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim Otvet As New DataSet
        ' Without a schema, ReadXml infers the columns as text, and only the first table of the
        ' file is read.
        Otvet.ReadXml(OpenFileDialog1.FileName)
        Dim kol As Integer = 0
        ' Every file row is compared with every patient, so a SNILS shared by several patients
        ' updates each of them.
        For Each zapis As DataRow In Otvet.Tables(0).Rows
            For Each pacient As localhost7.REGPERSONA1.REG_PERSONARow In Persona.REG_PERSONA.Rows
                ' The comparison is plain text after trimming, so "12345678900" does not match
                ' "123-456-789 00".
                If Trim(pacient("SS").ToString) = Trim(zapis("ins_account_num").ToString) Then
                    Select Case pacient("STATUS").ToString
                        Case "13", "23"
                            pacient.STATUS = 40
                        Case "33"
                            pacient.STATUS = 50
                        Case Else
                            ' Continue For here moves to the next patient of the inner loop. A
                            ' patient already at status 40, for example, gets no number or date
                            ' and is not counted.
                            Continue For
                    End Select
                    pacient.N_MZSR = Trim(zapis("u_numb_regist_record").ToString)
                    pacient.DATE_STATUS = DateTime.Today
                    ' Counts updated patient rows, not rows of the file.
                    kol = kol + 1
                End If
            Next
        Next
        ' Commits any edit still open in the grid, so it goes out with the changes.
        BindingSource2.EndEdit()
        ' The whole dataset goes to REGPERSONA_UP with its row states, and the returned rows are
        ' merged back. AcceptChanges then marks every row unchanged, so the same changes are not
        ' sent again.
        Persona.Merge(WebServicePERSONA.REGPERSONA_UP(Persona))
        Persona.AcceptChanges()
        MsgBox("Обработано записей из файла МЗСР РФ: " & kol, MsgBoxStyle.Information, "Регистр")
    End Sub

End Class
