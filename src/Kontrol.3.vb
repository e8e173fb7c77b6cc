' Loads two dBASE registers chosen by the user, a patient file <P> and a dispensed-medicine file
' <L>, checks their required fields and SS format, and confirms that every SS in <L> also appears
' in <P>. Only after that check passes and a register number is entered through the N_FO dialog
' does rezvhod become True, so it is the shared flag that marks a loaded, checked input.
' Kontrol_Load sets up the web service addresses and fills APTEKA first. Button6 discards a load,
' and Button4 builds an acceptance report from the file sizes, row counts and header fields left
' behind by Button1.
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Data.OleDb

Partial Public Class Kontrol
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every rejection in this handler jumps to label 10, which exits the Sub at once, so rezvhod
    ''' keeps the False value set at the start and any data already loaded stays in the datasets.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Clearing all three datasets first means rows from an earlier load cannot mix with the
        ' new files, even when this run stops partway.
        DataSet11.Clear()
        DataSet21.Clear()
        DataSet3.Clear()
        rezvhod = False
        Dim rMsg, rMsg1, rMsg2 As DialogResult
        Dim filepath_L, filepath_P As String
        Dim filenamesize As Integer

        rMsg1 = MsgBox("Выберете файл реестра пациентов ( P*.dbf)", MsgBoxStyle.OkCancel, "Контроль")
        If rMsg1 = DialogResult.OK Then
            rMsg = OpenFileDialog1.ShowDialog()
            If rMsg = DialogResult.OK Then
                filepath_P = Path.GetDirectoryName(OpenFileDialog1.FileName)
                filename_P = Path.GetFileName(OpenFileDialog1.FileName)
                ' Four characters are taken off for the ".dbf" extension. For example,
                ' "P1234567.dbf" has 12 characters, giving 8, which passes, while a nine-character
                ' base name is rejected.
                filenamesize = filename_P.Length() - 4
                If filenamesize > 8 Then
                    MsgBox("Наименование файла должно быть не более 8 символов!", MsgBoxStyle.Critical, "Контроль")
                    GoTo 10
                End If
                Dim obj As New System.IO.FileInfo(OpenFileDialog1.FileName)
                ' The file size is stored in kilobytes rounded to two places; for example, 2560
                ' bytes gives 2.5. Button4 later passes it to the report.
                Dim a1 As Decimal = New Decimal(Math.Round(obj.Length / 1024, 2))
                sizefile_P1 = a1
                ' With the Jet dBASE provider, the folder is the Data Source and the file name
                ' serves as the table name in the SELECT below.
                OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & filepath_P & ";Persist Security Info=False;Extended Properties=""dbase 5.0"""
                OleDbDataAdapter2.SelectCommand.CommandText = "SELECT SS,SN_POL,FAM,IM,OT,W,DR,C_KAT,SN_DOC,C_DOC,OKATO_OMS,QM_OGRN,OKATO_REG,D_TYPE from " & filename_P
                Try
                    DataSet21.Tables(0).Clear()
                    ' Fill puts the rows in a table named "Table", which is the DataMember the
                    ' binding uses next. The grid is bound before the rows are checked, so it
                    ' shows the file even when the checks reject it.
                    OleDbDataAdapter2.Fill(DataSet21)

                    BindingSource4.DataSource = DataSet21
                    BindingSource4.DataMember = "Table"
                    DataGridView2.DataSource = BindingSource4
                    Dim i As Integer
                    Dim count As Integer
                    count = DataSet21.Tables(0).Rows.Count
                    For i = 0 To count - 1 Step 1
                        ' A null in any one of these six fields in any row rejects the whole <P>
                        ' file.
                        If IsDBNull(DataSet21.Tables(0).Rows(i).Item("ss")) = True Or IsDBNull(DataSet21.Tables(0).Rows(i).Item("FAM")) = True Or IsDBNull(DataSet21.Tables(0).Rows(i).Item("IM")) = True Or IsDBNull(DataSet21.Tables(0).Rows(i).Item("OT")) = True Or IsDBNull(DataSet21.Tables(0).Rows(i).Item("DR")) = True Or IsDBNull(DataSet21.Tables(0).Rows(i).Item("W")) = True Then
                            MsgBox("Не заполнены обязательные поля в исходном файле <P>! Контроль не возможен!", MsgBoxStyle.Critical, "Контроль")
                            rezvhod = False
                            GoTo 10
                        End If
                        ' Filtering on the current row's SS leaves more than one visible row only
                        ' when another row has the same SS. The filter is cleared on both the
                        ' duplicate path and the normal path, because the Find calls later search
                        ' this same BindingSource.
                        BindingSource4.Filter = "SS=" & "'" & DataSet21.Tables(0).Rows(i).Item("ss") & "'" 'для ускорения поиска дубликатов берем из уже отбранных строк
                        If BindingSource4.Count > 1 Then
                            MsgBox("В исходном файле <P> не уникальные СНИЛС!" & " Контроль не возможен!", MsgBoxStyle.Critical, "Контроль")
                            BindingSource4.RemoveFilter()
                            rezvhod = False
                            GoTo 10
                        End If
                        BindingSource4.RemoveFilter()
                        Dim c_ss1 As Object = DataSet21.Tables(0).Rows(i).Item("ss")
                        Try
                            ' c_ss1 is an Object, so Length and indexing are resolved at run time.
                            ' Because Or evaluates every operand, a value shorter than 12
                            ' characters throws on the index even after the length test fails, and
                            ' the Catch below shows the same format message. A value that passes
                            ' looks like "123-456-789 01": 14 characters, with "-" at positions 3
                            ' and 7 and a space at 11.
                            If c_ss1.Length <> 14 Or c_ss1(3) <> "-" Or c_ss1(7) <> "-" Or c_ss1(11) <> " " Then
                                MsgBox("В исходном файле <P> неверный формат поля SS( СНИЛС )!" & " Контроль не возможен!", MsgBoxStyle.Critical, "Контроль")
                                rezvhod = False
                                GoTo 10
                            End If
                        Catch ex As Exception
                            MsgBox("В исходном файле <P> неверный формат поля SS( СНИЛС )!" & " Контроль не возможен!", MsgBoxStyle.Critical, "Контроль")
                            rezvhod = False
                            GoTo 10
                        End Try

                    Next
                Catch ex As Exception
                    ' Any other failure, such as the provider being unable to open the file, is
                    ' shown as the raw exception text and ends the load.
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    GoTo 10
                End Try

            End If
        End If

        ' The <L> step runs only if neither the <P> prompt nor its file dialog was cancelled. An
        ' exception while filling <P> is shown in the Catch above and also ends the load, so
        ' flow does not reach this step.
        If rMsg <> DialogResult.Cancel AndAlso rMsg1 <> DialogResult.Cancel Then
            rMsg2 = MsgBox("Выберете файл реестра лекарственных средств ( L*.dbf)", MsgBoxStyle.OkCancel, "Контроль")
            If rMsg2 = DialogResult.OK Then
                rMsg = OpenFileDialog1.ShowDialog()
                If rMsg = DialogResult.OK Then
                    filepath_L = Path.GetDirectoryName(OpenFileDialog1.FileName)
                    filename_L = Path.GetFileName(OpenFileDialog1.FileName)
                    filenamesize = filename_L.Length() - 4
                    If filenamesize > 8 Then
                        MsgBox("Наименование файла должно быть не более 8 символов!", MsgBoxStyle.Critical, "Контроль")
                        GoTo 10

                    End If
                    Dim obj As New System.IO.FileInfo(OpenFileDialog1.FileName)
                    Dim a2 As Decimal = New Decimal(Math.Round(obj.Length / 1024, 2))
                    sizefile_L1 = a2
                    OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & filepath_L & ";Persist Security Info=False;Extended Properties=""dbase 5.0"""
                    OleDbDataAdapter1.SelectCommand.CommandText = "SELECT SS,OKATO_REG,C_OGRN,MCOD,PCOD,DS,SN_LR,DATE_VR,C_FINL,PR_LR,A_COD,NOMK_LS,KO_ALL,DOZ_ME,C_PFS,DATE_OBR,DATE_OTP,SL_ALL,TYPE_SCHET,FO_OGRN,P_KEK,D_TYPE,GUID from " & filename_L
                    Try
                        DataSet11.Table.Clear()
                        OleDbDataAdapter1.Fill(DataSet11)
                        Dim j, count As Integer
                        count = DataSet11.Tables(0).Rows.Count
                        For j = 0 To count - 1 Step 1

                            ' The <L> file must have all of these twenty fields filled. OKATO_REG,
                            ' FO_OGRN and GUID are selected but not checked.
                            If IsDBNull(DataSet11.Tables(0).Rows(j).Item("ss")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("c_ogrn")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("mcod")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("pcod")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("sn_lr")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("ds")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("date_vr")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("c_finl")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("pr_lr")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("a_cod")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("nomk_ls")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("ko_all")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("doz_me")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("c_pfs")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("date_obr")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("date_otp")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("sl_all")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("type_schet")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("p_kek")) = True Or IsDBNull(DataSet11.Tables(0).Rows(j).Item("d_type")) = True Then
                                MsgBox("Не заполнены обязательные поля в исходном файле <L>! Контроль не возможен!", MsgBoxStyle.Critical, "Контроль")
                                rezvhod = False
                                GoTo 10
                            End If
                            ' Only values above 2 are rejected here. Values 0 to 2 are the ones
                            ' the Select Case further down turns into a text label.
                            If DataSet11.Tables(0).Rows(j).Item("type_schet") > 2 Then
                                MsgBox("Указан неверный тип счета в исходном файле <L>! Контроль не возможен!", MsgBoxStyle.Critical, "Контроль")
                                rezvhod = False
                                GoTo 10
                            End If
                            Try
                                ' This is the same late-bound SS format test as for <P>, applied
                                ' directly to the row item, with the same exception path to the
                                ' Catch.
                                If DataSet11.Tables(0).Rows(j).Item("ss").Length <> 14 Or DataSet11.Tables(0).Rows(j).Item("ss")(3) <> "-" Or DataSet11.Tables(0).Rows(j).Item("ss")(7) <> "-" Or DataSet11.Tables(0).Rows(j).Item("ss")(11) <> " " Then
                                    MsgBox("В исходном файле <L> неверный формат поля SS( СНИЛС )!" & " Контроль не возможен!", MsgBoxStyle.Critical, "Контроль")
                                    rezvhod = False
                                    GoTo 10
                                End If
                            Catch ex As Exception
                                MsgBox("В исходном файле <L> неверный формат поля SS( СНИЛС )!" & " Контроль не возможен!", MsgBoxStyle.Critical, "Контроль")
                                rezvhod = False
                                GoTo 10
                            End Try
                        Next

                        ' Unlike <P>, the <L> grid is bound only after every row has passed the
                        ' checks.
                        BindingSource3.DataSource = DataSet11
                        BindingSource3.DataMember = "Table"
                        DataGridView1.DataSource = BindingSource3
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical)
                        GoTo 10
                    End Try

                End If
            End If

            Dim rMsg3 As DialogResult
            Dim rowcount, rowcount1 As Integer
20:
            ' If the <L> prompt or its file dialog was cancelled, DataSet11 is still empty from
            ' the clear at the start, so rowcount is 0 and the empty-file message appears.
            rowcount = DataSet11.Table.Rows.Count
            rowcount1 = DataSet21.Table.Rows.Count
            If rowcount = 0 Then
                MsgBox("Файл реестра отпущенных лекарств не содержит записей!", MsgBoxStyle.Critical, "Контроль")
                rezvhod = False
            Else
                If rowcount1 = 0 Then
                    MsgBox("Файл реестра пациентов не содержит записей!", MsgBoxStyle.Critical, "Контроль")
                    rezvhod = False
                Else
                    Dim z, pos2 As Integer
                    Dim snils As String
                    For z = 0 To rowcount - 1 Step 1
                        snils = DataSet11.Table.Rows(z).Item("SS")
                        ' Find searches the <P> rows with no filter applied and returns -1 when no
                        ' row has that SS. The first missing SS ends the load with rezvhod still
                        ' False.
                        pos2 = Me.BindingSource4.Find("SS", snils)
                        If pos2 = -1 Then
                            MsgBox("В реестре пациентов (файл <P>) отсутсвует СНИЛС (" & snils & "), указанный в реестре отпущенных лекарственных средств (файл <L>)!", MsgBoxStyle.Critical, "Котроль")
                            GoTo 10
                        End If

                    Next

                    ' Both sources are sorted only after the cross-check, so the sort serves
                    ' lookups made after the load.
                    BindingSource4.Sort = "SS" 'сортируем для ускорения последующего поиска
                    BindingSource3.Sort = "SS" 'сортируем для ускорения последующего поиска
                    MsgBox("Файлы загружены успешно!", MsgBoxStyle.Information, "Контроль")
30:
                    ' Label 30 repeats this modal dialog until the user either cancels or enters a
                    ' register number.
                    rMsg3 = N_FO.ShowDialog

                    ' In Visual Basic string comparison, Nothing equals the empty string, so an
                    ' empty mask box counts as no number entered.
                    If rMsg3 = DialogResult.OK AndAlso N_FO.MaskedTextBox1.Text = Nothing Then
                        MsgBox("Вы не задали номер реестра фарморганизации !", MsgBoxStyle.Critical, "Контроль")
                        GoTo 30
                    End If
                    ' On cancel, the <P> and <L> data are dropped and rezvhod stays False, but the
                    ' header text boxes keep whatever they held before.
                    If rMsg3 = DialogResult.Cancel Then
                        DataSet11.Clear()
                        DataSet21.Clear()
                        MsgBox("Ввод информации об исходных реестрах отменен пользователем !", MsgBoxStyle.Information, "Контроль")
                    Else
                        MaskedTextBox6.Text = N_FO.MaskedTextBox1.Text
                        MaskedTextBox5.Text = N_FO.DateTimePicker1.Text
                        ' The account type is read from the first <L> row only. The other rows
                        ' have been checked to be at most 2 but are not compared with this one.
                        TYPE_SCHET = DataSet11.Table.Rows(0).Item("TYPE_schet")
                        Select Case TYPE_SCHET
                            Case 0
                                MaskedTextBox4.Text = "Основной"
                                TYPE_SCHET_str = "Основной"
                            Case 1
                                MaskedTextBox4.Text = "Дополнительный"
                                TYPE_SCHET_str = "Дополнительный"
                            Case 2
                                MaskedTextBox4.Text = "Откорректированный"
                                TYPE_SCHET_str = "Откорректированный"
                        End Select

                        ' This is the only place that sets rezvhod to True, after every check and
                        ' the register-number dialog have succeeded.
                        rezvhod = True
                    End If
                End If
            End If
        End If
10:
        ' Label 10 is the shared exit for every rejection and error path above.
        Exit Sub
    End Sub

    ''' <summary>
    ''' Resets a load by dropping the &lt;P&gt; and &lt;L&gt; rows, clearing the three header fields
    ''' and setting rezvhod back to False. The stored file sizes are left unchanged.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        rezvhod = False
        DataSet11.Clear()
        DataSet21.Clear()
        MaskedTextBox4.Text = ""
        MaskedTextBox5.Text = ""
        MaskedTextBox6.Text = ""
    End Sub

    ''' <summary>
    ''' Turns the Form1 menu item for this control form back on once the form closes.
    ''' </summary>
    Private Sub Kontrol_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.КонтрольОтпущенныхРецептовToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Each web service address is Dopusk.URL followed by the service's .asmx name, and the calls
    ''' use the current Windows user's default credentials.
    ''' </summary>
    Private Sub Kontrol_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rezvhod = False
        PictureBox1.Visible = False
        WebServiceUTV.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceUTV.Url = Dopusk.URL & "UTV.asmx"
        WebServiceAPTEKA.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceAPTEKA.Url = Dopusk.URL & "APTEKA.asmx"
        WebServiceTVR.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceTVR.Url = Dopusk.URL & "TVR.asmx"
        WebServiceLS.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceLS.Url = Dopusk.URL & "LS.asmx"
        WebServiceMKB.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceMKB.Url = Dopusk.URL & "MKB.asmx"
        WebServiceKONTROL.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceKONTROL.Url = Dopusk.URL & "KONTROL.asmx"
        WebServicePERSONA.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServicePERSONA.Url = Dopusk.URL & "PERSONA.asmx"

        ' The wait cursor covers the blocking web service call that refills the APTEKA table from
        ' scratch after it is cleared.
        Cursor = Cursors.WaitCursor
        DataSet11.Clear()
        DataSet21.Clear()
        APTEKA.TAPT.Clear()
        APTEKA.Merge(WebServiceAPTEKA.CallAPTEKA)
        Cursor = Cursors.Default
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Builds the acceptance report. The inspecting organisation and pharmacy names come from the
    ''' first row that the KONTROL_ORG service returns for argument 0.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        KONTROL_ORG.Merge(WebServiceKONTROL.KONTROL_ORG(0))
        Dim FO_name As Object
        Dim Kontrolorg As Object = KONTROL_ORG.Tables(0).Rows(0).Item("KONTR_NAME")
        FO_name = KONTROL_ORG.Tables(0).Rows(0).Item("FO_NAME")
        ' Any earlier report is disposed before a new one is loaded from aktpriem.frx in the
        ' application's startup folder.
        If Report1 IsNot Nothing Then Report1.Dispose()
        Report1 = New FastReport.Report()
        Report1.Load(Application.StartupPath + "\aktpriem.frx")
        Report1.SetParameterValue("Kontrolorg", Kontrolorg)
        Report1.SetParameterValue("Fo", FO_name)
        Report1.SetParameterValue("sizefile_P", sizefile_P1)
        Report1.SetParameterValue("sizefile_P", sizefile_P1)
        Report1.SetParameterValue("sizefile_L", sizefile_L1)
        ' count1 is the number of <L> rows and count2 the number of <P> rows. Both are read as
        ' they stand, whether or not rezvhod is True.
        Report1.SetParameterValue("count1", DataSet11.Table.Rows.Count)
        Report1.SetParameterValue("count2", DataSet21.Table.Rows.Count)

        ' The register number, date and account type come from the text boxes filled at the end of
        ' a successful load in Button1.
        Report1.SetParameterValue("namber", MaskedTextBox6.Text)
        Report1.SetParameterValue("date", MaskedTextBox5.Text)
        Report1.SetParameterValue("tip", MaskedTextBox4.Text)

        Report1.Show()
    End Sub
End Class
