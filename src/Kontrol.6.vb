' Exports the controlled prescription register to two dBASE files and colours the result grid by
' status. The button handler first requires rows in DataSet3 and an approved control record for
' the current N_schet and D_schet. It then copies two template DBF files from the application
' folder into a folder the user picks. Next it makes two passes over APT_RP.APT_RP_L for the
' current ID_REESTR: status 0 rows go into the NL copy, and status 1 or 2 rows go into the YL
' copy, each row inserted by its own Jet OLE DB command. The grid's Sorted handler recolours the
' first cell of each row from the status held in column 13.
Imports System.Data.OleDb
Imports System.IO
Partial Public Class Kontrol
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any failure while copying or inserting shows the message and stops the whole export. Rows
    ''' already written stay in the copied files, so a rerun needs those files removed before CopyTo
    ''' can create them again.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, _
 ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        'Вывод реестров обработанных рецептов в DBF-файл
        Dim SN_LR, SS, MCOD, PCOD, DS, MSG_OTKAZ, GUID, ERR_TYPE, ERR1_TYPE, ERR2_TYPE As String
        Dim OKATO_REG, C_FINL, NOMK_LS, PR_LR, DOZ_ME, C_PFS, P_KEK As Integer
        Dim KO_ALL, D_TYPE, FO_OGRN As String
        Dim DATE_VR_finl, DATE_OBR_finl, DATE_OTP_finl, D_schet_finl As Date
        Dim SL_ALL, SL_OSN, A_COD As String
        Dim c_ogrn As String
        Dim name_fail_do, name_fail_po As Object
        Dim n, k, number_rows As Integer
        Dim file_fail_do, file_fail_po As FileInfo
        Dim stavka_ok As Boolean
        stavka_ok = True
        ' DataSet3 only gates the export here; the rows actually written come from APT_RP.APT_RP_L
        ' further down.
        number_rows = DataSet3.Tables(0).Rows.Count()
        If number_rows = 0 Then
            MsgBox("Отсутствуют рецепты, прошедшие контроль!", vbExclamation, "Контроль")
            Exit Sub
        End If
        ' The filter compares num and DATE as quoted strings and UTV as the text True, so the
        ' current register must have an approved control record before anything is written.
        BindingSource7.Filter = "num='" & N_schet & "' and DATE='" & D_schet & "' and UTV='True'"
        If BindingSource7.Count = 0 Then
            BindingSource7.RemoveFilter()
            MsgBox("Результаты контроля реестра рецептов с номером №  " & N_schet & "   и датой " & D_schet & " не Утверждены! Вывод файла отказов не возможен!", vbExclamation, "Контроль")
            Exit Sub
        End If
        'Найдем путь к файлам реестров рецептов
        'Вывод файлов реестров в определенную директорию
        'New FileInfo(неуправляемые имена файлов - источников)
        ' .CopyTo(новые имена файлов - назначений)
        Dim s As New FileInfo(Application.StartupPath + "\NL.dbf")
        Dim t As New FileInfo(Application.StartupPath + "\YL.dbf")

        'Показать диалоговое окно и запомнить сделанный выбор
        Dim result As DialogResult = Me.FolderBrowserDialog1.ShowDialog()
        ' Cancel ends the handler before any file is copied.
        If result = Windows.Forms.DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor
            Try   'Вывести файлы реестров (DO и PO) - назначение
                ' CopyTo raises an error when the target already exists; the message is shown and
                ' the export stops. With text " 123 " the targets
                ' are NL_123.dbf and YL_123.dbf in the chosen folder.
                s.CopyTo(FolderBrowserDialog1.SelectedPath + "\NL_" + Trim(Me.MaskedTextBox1.Text) + ".dbf")
                t.CopyTo(FolderBrowserDialog1.SelectedPath + "\YL_" + Trim(Me.MaskedTextBox1.Text) + ".dbf")
            Catch ex As Exception
                MsgBox(ex.Message, vbCritical, "Контроль")
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try
            'Определение имени файла в который будем вставлять записи
            'New FileInfo(неуправляемые имена файлов - приемники)
            file_fail_do = New FileInfo(FolderBrowserDialog1.SelectedPath + "\NL_" + Trim(Me.MaskedTextBox1.Text) + ".dbf")
            file_fail_po = New FileInfo(FolderBrowserDialog1.SelectedPath + "\YL_" + Trim(Me.MaskedTextBox1.Text) + ".dbf")
            name_fail_do = file_fail_po.DirectoryName
            name_fail_po = file_fail_po.Name
        ElseIf result = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        Dim cSQL_INSERT As String
        'Вывод обработанных рецептов с признаком их подтверждения
        k = APT_RP.APT_RP_L.Rows.Count()
        For n = 0 To k - 1
            ' Values are read through implicit conversion into the typed locals, while the fields
            ' read with ToString turn a DBNull into an empty string.
            If APT_RP.APT_RP_L.Rows(n)("ID_REESTR") = ID_REESTR And APT_RP.APT_RP_L.Rows(n)("STATUS") = 0 Then
                SS = APT_RP.APT_RP_L.Rows(n)("SS")
                OKATO_REG = APT_RP.APT_RP_L.Rows(n)("OKATO_REG")
                c_ogrn = APT_RP.APT_RP_L.Rows(n)("c_ogrn")
                MCOD = APT_RP.APT_RP_L.Rows(n)("MCOD")
                PCOD = APT_RP.APT_RP_L.Rows(n)("PCOD")
                DS = APT_RP.APT_RP_L.Rows(n)("DS")
                SN_LR = APT_RP.APT_RP_L.Rows(n)("SN_LR")
                DATE_VR_finl = APT_RP.APT_RP_L.Rows(n)("DATE_VR")
                C_FINL = APT_RP.APT_RP_L.Rows(n)("C_FINL")
                PR_LR = APT_RP.APT_RP_L.Rows(n)("PR_LR")
                A_COD = APT_RP.APT_RP_L.Rows(n)("A_COD")
                NOMK_LS = APT_RP.APT_RP_L.Rows(n)("NOMK_LS")
                KO_ALL = APT_RP.APT_RP_L.Rows(n)("KO_ALL")
                DOZ_ME = APT_RP.APT_RP_L.Rows(n)("DOZ_ME")
                C_PFS = APT_RP.APT_RP_L.Rows(n)("C_PFS")
                DATE_OBR_finl = APT_RP.APT_RP_L.Rows(n)("DATE_OBR")
                DATE_OTP_finl = APT_RP.APT_RP_L.Rows(n)("DATE_OTP")
                SL_ALL = APT_RP.APT_RP_L.Rows(n)("SL_ALL")
                ' SL_OSN is forced to "0" for NL rows, whereas the second pass copies SL_ALL into
                ' it; a row with SL_ALL 150 would get 0 here but 150 if it were written to YL.
                SL_OSN = 0
                FO_OGRN = APT_RP.APT_RP_L.Rows(n)("FO_OGRN").ToString()
                P_KEK = APT_RP.APT_RP_L.Rows(n)("P_KEK")
                D_TYPE = APT_RP.APT_RP_L.Rows(n)("D_TYPE")
                D_schet_finl = D_schet
                ERR_TYPE = APT_RP.APT_RP_L.Rows(n)("ERR_TYPE").ToString()
                ERR1_TYPE = APT_RP.APT_RP_L.Rows(n)("ERR1_TYPE").ToString()
                ERR2_TYPE = APT_RP.APT_RP_L.Rows(n)("ERR2_TYPE").ToString()
                MSG_OTKAZ = APT_RP.APT_RP_L.Rows(n)("MSG_OTKAZ").ToString()
                GUID = APT_RP.APT_RP_L.Rows(n)("GUID")
                ' Jet's dBASE provider treats the folder as the database and each .dbf file as a
                ' table, so the directory goes into Data Source and the file name becomes the
                ' table name in the INSERT.
                Dim file_fail As New FileInfo(FolderBrowserDialog1.SelectedPath + "\NL_" + Trim(Me.MaskedTextBox1.Text) + ".dbf")
                Dim name_dir, name_fail As Object
                name_dir = file_fail.DirectoryName
                name_fail = file_fail.Name
                OleDbConnection2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & name_dir & ";Persist Security Info=False;Extended Properties=dBASE IV"
                ' The 30 placeholders are positional, so the template needs exactly 30 columns in
                ' the same order as the value array below.
                cSQL_INSERT = "INSERT INTO " & name_fail & "  Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " _
                        & "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " _
                        & "?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                Try
                    Me.OleDbCommand1.CommandText = cSQL_INSERT
                    Me.OleDbCommand1.Parameters.Clear()
                    ' Every value becomes a string through "" & value, leaving type conversion to
                    ' the provider; dates are formatted by the current culture. SS gets one
                    ' trailing space appended before it is written.
                    For Each value As Object In New Object() {SS & " ", OKATO_REG, c_ogrn, MCOD, PCOD, DS, SN_LR, DATE_VR_finl, C_FINL, PR_LR, _
                            A_COD, NOMK_LS, KO_ALL, DOZ_ME, C_PFS, DATE_OBR_finl, DATE_OTP_finl, SL_ALL, SL_OSN, FO_OGRN, _
                            P_KEK, D_TYPE, N_schet, D_schet_finl, TYPE_SCHET, ERR_TYPE, ERR1_TYPE, ERR2_TYPE, MSG_OTKAZ, GUID}
                        ' The parameter name is ignored by OleDb, which binds parameters by their
                        ' order in the collection.
                        Me.OleDbCommand1.Parameters.AddWithValue("?", "" & value)
                    Next
                    ' The connection is opened and closed once per row. Finally closes it again
                    ' when the insert throws, and Close on an already closed connection does
                    ' nothing.
                    Me.OleDbConnection2.Open()
                    OleDbCommand1.ExecuteNonQuery()
                    Me.OleDbConnection2.Close()
                Catch ex As Exception
                    MsgBox(ex.Message, vbCritical, "Регистр")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Finally
                    OleDbConnection2.Close()

                End Try
            End If
        Next

        'Вывод отказанных рецептов 
        For n = 0 To k - 1
            ' In the second pass, rows of the same register with status 1 or 2 go to YL, with
            ' SL_OSN set equal to SL_ALL.
            If APT_RP.APT_RP_L.Rows(n)("ID_REESTR") = ID_REESTR And (APT_RP.APT_RP_L.Rows(n)("STATUS") = 1 Or APT_RP.APT_RP_L.Rows(n)("STATUS") = 2) Then
                SS = APT_RP.APT_RP_L.Rows(n)("SS")
                OKATO_REG = APT_RP.APT_RP_L.Rows(n)("OKATO_REG")
                c_ogrn = APT_RP.APT_RP_L.Rows(n)("c_ogrn")
                MCOD = APT_RP.APT_RP_L.Rows(n)("MCOD")
                PCOD = APT_RP.APT_RP_L.Rows(n)("PCOD")
                DS = APT_RP.APT_RP_L.Rows(n)("DS")
                SN_LR = APT_RP.APT_RP_L.Rows(n)("SN_LR")
                DATE_VR_finl = APT_RP.APT_RP_L.Rows(n)("DATE_VR")
                C_FINL = APT_RP.APT_RP_L.Rows(n)("C_FINL")
                PR_LR = APT_RP.APT_RP_L.Rows(n)("PR_LR")
                A_COD = APT_RP.APT_RP_L.Rows(n)("A_COD")
                NOMK_LS = APT_RP.APT_RP_L.Rows(n)("NOMK_LS")
                KO_ALL = APT_RP.APT_RP_L.Rows(n)("KO_ALL")
                DOZ_ME = APT_RP.APT_RP_L.Rows(n)("DOZ_ME")
                C_PFS = APT_RP.APT_RP_L.Rows(n)("C_PFS")
                DATE_OBR_finl = APT_RP.APT_RP_L.Rows(n)("DATE_OBR")
                DATE_OTP_finl = APT_RP.APT_RP_L.Rows(n)("DATE_OTP")
                SL_ALL = APT_RP.APT_RP_L.Rows(n)("SL_ALL")
                SL_OSN = SL_ALL
                FO_OGRN = APT_RP.APT_RP_L.Rows(n)("FO_OGRN").ToString()
                P_KEK = APT_RP.APT_RP_L.Rows(n)("P_KEK")
                D_TYPE = APT_RP.APT_RP_L.Rows(n)("D_TYPE")
                D_schet_finl = D_schet
                ERR_TYPE = APT_RP.APT_RP_L.Rows(n)("ERR_TYPE").ToString()
                ERR1_TYPE = APT_RP.APT_RP_L.Rows(n)("ERR1_TYPE").ToString()
                ERR2_TYPE = APT_RP.APT_RP_L.Rows(n)("ERR2_TYPE").ToString()
                MSG_OTKAZ = APT_RP.APT_RP_L.Rows(n)("MSG_OTKAZ").ToString()
                GUID = APT_RP.APT_RP_L.Rows(n)("GUID")
                ' Visual Basic names are case-insensitive, so file_fail_PO and name_fail_PO are
                ' the variables declared at the top. The path matches the YL copy made earlier.
                file_fail_PO = New FileInfo(FolderBrowserDialog1.SelectedPath + "\YL_" + Trim(Me.MaskedTextBox1.Text) + ".dbf")
                Dim name_dir_PO As Object
                name_dir_PO = file_fail_PO.DirectoryName
                name_fail_PO = file_fail_PO.Name
                OleDbConnection2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & name_dir_PO & ";Persist Security Info=False;Extended Properties=dBASE IV"
                cSQL_INSERT = "INSERT INTO " & name_fail_PO & "  Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " _
                        & "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " _
                        & "?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                Try
                    Me.OleDbCommand1.CommandText = cSQL_INSERT
                    Me.OleDbCommand1.Parameters.Clear()
                    For Each value As Object In New Object() {SS & " ", OKATO_REG, c_ogrn, MCOD, PCOD, DS, SN_LR, DATE_VR_finl, C_FINL, PR_LR, _
                            A_COD, NOMK_LS, KO_ALL, DOZ_ME, C_PFS, DATE_OBR_finl, DATE_OTP_finl, SL_ALL, SL_OSN, FO_OGRN, _
                            P_KEK, D_TYPE, N_schet, D_schet_finl, TYPE_SCHET, ERR_TYPE, ERR1_TYPE, ERR2_TYPE, MSG_OTKAZ, GUID}
                        Me.OleDbCommand1.Parameters.AddWithValue("?", "" & value)
                    Next
                    Me.OleDbConnection2.Open()
                    OleDbCommand1.ExecuteNonQuery()
                    Me.OleDbConnection2.Close()
                Catch ex As Exception
                    MsgBox(ex.Message, vbCritical, "Регистр")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Finally
                    OleDbConnection2.Close()
                End Try
            End If
        Next
        ' This point is reached only when both passes finish without error. A pass with no
        ' matching rows leaves its copied file with no rows added.
        Me.Cursor = Cursors.Default
        MsgBox("Файлы реестров принятых и отказанных рецептов успешно записаны !", vbInformation, "Контроль")
    End Sub

    ''' <summary>
    ''' Sorting reorders the grid rows, so the status colours are applied again to every row after
    ''' each sort.
    ''' </summary>
    Private Sub DataGridView3_Sorted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView3.Sorted
        Dim k1, n As Integer
        Dim status_txt As String
        k1 = DataGridView3.RowCount
        For n = 0 To k1 - 1
            ' Column 13 holds the status, read as text, and column 0 is the cell that gets
            ' coloured.
            status_txt = DataGridView3.Rows(n).Cells(13).Value.ToString()
            ' A status of 0 gives pink, 1 gives green and 2 gives yellow; any other value leaves
            ' the cell's existing colour unchanged.
            If status_txt = "0" Then
                DataGridView3.Rows(n).Cells(0).Style.BackColor = Color.LightPink
            ElseIf status_txt = "1" Then
                DataGridView3.Rows(n).Cells(0).Style.BackColor = Color.LightGreen
            ElseIf status_txt = "2" Then
                DataGridView3.Rows(n).Cells(0).Style.BackColor = Color.Yellow
            End If
        Next
    End Sub
End Class
