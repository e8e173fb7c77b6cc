' Loads a list from a SOAP web service into a grid and adds search, a surname filter and printing.
' On load, the shared UTV proxy is pointed at Dopusk.URL plus "UTV.asmx" and the shared dataset is
' cleared. BackgroundWorker1 is then started, and the form waits on the modal Pogodite dialog
' until the worker closes it or the user cancels. Only after that are BindingSource1 and View1
' bound to LISTUTV. Every filter is applied to both of them, so the printed report, which reads
' View1, shows the same rows as the grid.
Imports REGISTR.localhost15
Public Class List_UTV
    ''' <summary>
    ''' Shared, so the proxy and dataset outlive each form instance; Load clears LISTUTV so earlier
    ''' rows do not carry over into a new merge.
    ''' </summary>
    Public Shared WebServiceUTV As New UTV
    Public Shared LISTUTV As New LIST_UTVCOMPLEX1
    Public View1 As DataView

    ''' <summary>
    ''' Re-enables Form1's menu item however the form is closed, including the X button.
    ''' </summary>
    Private Sub List_UTV_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.ЛистУтвержденияToolStripMenuItem.Enabled = True
    End Sub
    Private Sub List_UTV_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebServiceUTV.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceUTV.Url = Dopusk.URL + "UTV.asmx"
        WebServiceUTV.EnableDecompression = True
        LISTUTV.Clear()
        Me.Cursor = Cursors.WaitCursor
        ' ShowDialog blocks here until RunWorkerCompleted closes Pogodite, which makes it return a
        ' non-Cancel result.
        BackgroundWorker1.RunWorkerAsync()
        Dim results As DialogResult = Pogodite.ShowDialog()
        If results = Windows.Forms.DialogResult.Cancel Then
            'cancel the background worker
            BackgroundWorker1.CancelAsync()
            Pogodite.Close()
            ' Pumps messages while waiting so RunWorkerCompleted can still run on the UI thread;
            ' the service call itself is not interrupted.
            Do While BackgroundWorker1.IsBusy
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
        End If
        ' Binding happens only after the worker has finished, so the grid never sees a half-merged
        ' dataset.
        BindingSource1.DataSource = LISTUTV
        BindingSource1.DataMember = "list_utv"
        View1 = New DataView(LISTUTV.LIST_UTV)
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            ' Runs on the worker thread; on failure the error is shown and LISTUTV stays empty.
            LISTUTV.Merge(WebServiceUTV.LISTUTV_COMPLEX)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Регистр")
        End Try
        ' Checked only after the call returns, so cancelling does not shorten the download.
        If BackgroundWorker1.CancellationPending Then
            e.Cancel = True
            Exit Sub
        End If
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Pogodite.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.ЛистУтвержденияToolStripMenuItem.Enabled = True
        Me.Close()
    End Sub
    Private Sub ПоискToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПоискToolStripMenuItem.Click
        Dim Как_искать_колонка, Как_искать_колонка_русск As String
        Dim DialogRez As DialogResult
        Dim Find As New Find
        DialogRez = Find.ShowDialog()
        If DialogRez = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        If DialogRez = Windows.Forms.DialogResult.OK Then
            Dim Find_result As Integer
            Dim Как_искать_id_колонки As Integer
            ' BindingSource.Find needs a property name, so the grid's sorted column serves as the
            ' search column.
            If Me.DataGridView1.SortedColumn Is Nothing Then
                MsgBox("Отсортируйте таблицу по колонке, в которой нужно искать !", MsgBoxStyle.Exclamation, "Поиск")
                Exit Sub
            End If
            ' Any error below, such as search text that does not convert to the column's type,
            ' jumps to label 10. There, only the five listed columns get a display name; others
            ' leave it empty.
            On Error GoTo 10
            Как_искать_id_колонки = Me.DataGridView1.SortedColumn.Index
            Как_искать_колонка = Me.DataGridView1.Columns.Item(Как_искать_id_колонки).DataPropertyName
            Find_result = Me.BindingSource1.Find(Как_искать_колонка, Find.str_find)
            If Find_result = -1 Then GoTo 11
            Me.BindingSource1.Position = Find_result
            ' Assumes grid row index equals binding position, which holds because the grid shows
            ' BindingSource1 in its current order.
            Me.DataGridView1.Rows(Find_result).Selected = True
            Exit Sub
10:
            Select Case Как_искать_колонка
                Case Is = "ID"
                    Как_искать_колонка_русск = "ID"
                Case Is = "STATUS"
                    Как_искать_колонка_русск = "Статус"
                Case Is = "DATE_STATUS"
                    Как_искать_колонка_русск = "Дата статуса"
                Case Is = "DATE_NAPR"
                    Как_искать_колонка_русск = "Дата направления"
                Case Is = "N_NAPR"
                    Как_искать_колонка_русск = "N направления"
            End Select
            MsgBox("Не верный тип данных для поиска по колонке - " & Как_искать_колонка_русск & " !", MsgBoxStyle.Critical, "Поиск")
            Exit Sub
11:
            MsgBox("Заданный параметр не найден !", MsgBoxStyle.Exclamation, "Поиск")
            Exit Sub
        End If
    End Sub
    Private Sub ФильтрToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ФильтрToolStripMenuItem.Click
        Dim DialogRez As DialogResult
        DialogRez = Filtr_listUTV.ShowDialog
        If DialogRez = Windows.Forms.DialogResult.OK Then
            ' Doubling single quotes keeps the surname from breaking the filter expression;
            ' matching is exact on the trimmed text.
            Me.BindingSource1.Filter = "FAM='" & Replace(Trim(Filtr_listUTV.TextBox1.Text), "'", "''") & "'"
            Me.View1.RowFilter = "FAM='" & Replace(Trim(Filtr_listUTV.TextBox1.Text), "'", "''") & "'"
        End If
        ' Abort from the filter dialog clears both filters.
        If DialogRez = Windows.Forms.DialogResult.Abort Then
            Me.BindingSource1.RemoveFilter()
            Me.View1.RowFilter = Nothing
        End If
    End Sub
    Private Sub ПечатьToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПечатьToolStripMenuItem.Click
        ' The previous report is disposed before a new one loads ListUTV.frx from the startup
        ' folder with View1 registered as "LIST".
        If Report1 IsNot Nothing Then Report1.Dispose()
        Report1 = New FastReport.Report
        Report1.Load(Application.StartupPath & "\" & "ListUTV.frx")
        Report1.RegisterData(View1, "LIST")
        Report1.Show()
    End Sub
End Class
