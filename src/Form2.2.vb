' Keeps the patient register grid of Form2 in step with the dataset Persona, to which the grid is
' bound through BindingSource2. The add, delete, status-31 and status-40 actions change Persona,
' send it through WebServicePERSONA.REGPERSONA_UP, merge the reply back and call AcceptChanges.
' Delete and both status actions first ask WebServiceD_RIGHT for permission, using the patient's
' current status and a per-action code. A BackgroundWorker checks every row for empty required
' fields and colours its first cell while the provnull_regpersona dialog stays open. That dialog
' closes when the worker finishes. The grid columns are addressed by position throughout: column 0
' is the ID, columns 5–7 hold the three name parts and column 22 holds the status.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by the add handler from column 2 of the last existing row before the entry dialog opens.
    ''' Being Shared, it can be read through the class name without a Form2 instance.
    ''' </summary>
    Public Shared N_Napr_end As Integer
    ''' <summary>
    ''' Set by the details handler to the column 0 ID of the selected row just before Podrobno
    ''' opens. Being Shared, it can be read through the class name.
    ''' </summary>
    Public Shared idp As Integer

    ''' <summary>
    ''' Started by the check menu item and cancelled from the same handler. Its DoWork reads the
    ''' grid on a worker thread and changes cell colours only through Invoke.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Starts a new bound row, then shows Napr_vkl. On OK it copies the dialog's fields into the
    ''' last grid row, which this code treats as the row AddNew created. It then uploads, accepts
    ''' and reloads Persona. On Cancel it rolls the pending row back. Any other dialog result takes
    ''' neither branch.
    ''' </summary>
    Private Sub ToolStripButton1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim Dialog1 As DialogResult
        Dim Napr_vkl1 As New Napr_vkl
        Dim Row1 As Integer = DataGridView1.Rows.Count - 1
        BindingSource2.Sort = "ID"
        ' This value is read before AddNew, so it comes from the last existing row after sorting
        ' by ID, or is 0 when the grid has no rows. The text must convert to Integer, or the click
        ' fails here.
        N_Napr_end = If(Row1 < 0, "0", DataGridView1.Rows(Row1).Cells(2).Value.ToString)
        ' The row stays pending until EndEdit; the OK and Cancel branches both end the edit before
        ' deciding whether Persona keeps the change.
        BindingSource2.AddNew()
        Dialog1 = Napr_vkl1.ShowDialog()
        If Dialog1 = System.Windows.Forms.DialogResult.OK Then
            Dim Row As Integer = DataGridView1.Rows.Count - 1
            DataGridView1.Rows(Row).Cells(1).Value = Trim(Napr_vkl1.MaskedTextBox2.Text)
            DataGridView1.Rows(Row).Cells(2).Value = Trim(Napr_vkl1.MaskedTextBox1.Text)
            DataGridView1.Rows(Row).Cells(3).Value = Napr_vkl1.DateTimePicker1.Text
            DataGridView1.Rows(Row).Cells(5).Value = Trim(Napr_vkl1.TextBox1.Text)
            DataGridView1.Rows(Row).Cells(6).Value = Trim(Napr_vkl1.TextBox2.Text)
            DataGridView1.Rows(Row).Cells(7).Value = Trim(Napr_vkl1.TextBox3.Text)
            DataGridView1.Rows(Row).Cells(8).Value = Trim(Napr_vkl1.ComboBox1.Text)
            DataGridView1.Rows(Row).Cells(9).Value = Napr_vkl1.DateTimePicker2.Text
            DataGridView1.Rows(Row).Cells(10).Value = Trim(Napr_vkl1.TextBox7.Text)
            DataGridView1.Rows(Row).Cells(11).Value = Trim(Napr_vkl1.TextBox4.Text)
            DataGridView1.Rows(Row).Cells(12).Value = Trim(Napr_vkl1.MaskedTextBox3.Text)
            ' Strings.Trim turns a Nothing SelectedValue into an empty string. Cells 19–21 and 26
            ' take SelectedValue untrimmed, so they keep the value's own type.
            DataGridView1.Rows(Row).Cells(13).Value = Trim(Napr_vkl1.ComboBox3.SelectedValue)
            DataGridView1.Rows(Row).Cells(14).Value = Trim(Napr_vkl1.TextBox6.Text)
            DataGridView1.Rows(Row).Cells(15).Value = Napr_vkl1.DateTimePicker3.Text
            DataGridView1.Rows(Row).Cells(16).Value = MO
            DataGridView1.Rows(Row).Cells(17).Value = Trim(Napr_vkl1.TextBox10.Text)
            DataGridView1.Rows(Row).Cells(18).Value = Trim(Napr_vkl1.MaskedTextBox4.Text)
            DataGridView1.Rows(Row).Cells(19).Value = Napr_vkl1.ComboBox5.SelectedValue
            DataGridView1.Rows(Row).Cells(20).Value = Napr_vkl1.ComboBox7.SelectedValue
            DataGridView1.Rows(Row).Cells(21).Value = Napr_vkl1.ComboBox6.SelectedValue
            ' New rows start at status 11, which the tooltip handler below describes as a referral
            ' for inclusion created by the LPU.
            DataGridView1.Rows(Row).Cells(22).Value = "11"
            ' Only today's date is stored, with the time part set to midnight.
            DataGridView1.Rows(Row).Cells(24).Value = System.DateTime.Today.Date
            DataGridView1.Rows(Row).Cells(25).Value = MCOD
            DataGridView1.Rows(Row).Cells(26).Value = Napr_vkl1.ComboBox9.SelectedValue
            DataGridView1.Rows(Row).Cells(27).Value = Napr_vkl1.RadioButton1.Checked ' RadioButton1
            DataGridView1.Rows(Row).Cells(28).Value = Napr_vkl1.RadioButton2.Checked ' RadioButton2
            DataGridView1.Rows(Row).Cells(29).Value = Trim(Napr_vkl1.TextBox8.Text)
            DataGridView1.Rows(Row).Cells(30).Value = Trim(Napr_vkl1.RichTextBox1.Text)
            ' Commits the pending row into Persona so that the upload below includes it as an
            ' added row.
            BindingSource2.EndEdit()
            ' The service receives the whole dataset, and its reply is merged back. AcceptChanges
            ' then marks every row unchanged, so the next upload does not send this row again.
            Persona.Merge(WebServicePERSONA.REGPERSONA_UP(Persona))
            Persona.AcceptChanges()
            ' Clearing before the merge makes the local table hold only what REGPERSONA_MCOD
            ' returns for MCOD, with no leftover rows.
            Persona.Clear()
            Persona.Merge(WebServicePERSONA.REGPERSONA_MCOD(MCOD))
            MsgBox("Данные о пациенте успешно внесены в централизованную базу !", MsgBoxStyle.Information, "Регистр")
            End If
        ' EndEdit first closes the pending row so that RejectChanges can discard it, together with
        ' any other unaccepted change in Persona. ResetBindings then redraws the grid from the
        ' restored data.
        If Dialog1 = System.Windows.Forms.DialogResult.Cancel Then
            BindingSource2.EndEdit()
            Persona.RejectChanges()
            BindingSource2.ResetBindings(False)
        End If
    End Sub

    ''' <summary>
    ''' Deletes one patient. The handler needs exactly one selected grid row. It finds the Persona
    ''' row with the same ID and asks the rights service with that row's status and code 1. If the
    ''' answer allows it and the user confirms, the handler marks the row deleted and uploads it.
    ''' </summary>
    Private Sub УдалениеЗаписиВТаблицеToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles УдалениеЗаписиВТаблицеToolStripMenuItem.Click
        Dim selrow As Integer = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected) 'выделенные строки
        Dim Row As Integer = DataGridView1.Rows.Count 'Общее число строк
        Dim ID As Integer
        Dim p1 As String
        Dim p2 As String
        Dim p3 As String
        Dim status As String
        If selrow > 0 Then  'Если выбраны строки
            If selrow = 1 Then 'Если выбрана только одна строка
                For va1 = 0 To Row - 1 'Обход всей таблицы
                    If DataGridView1.Rows(va1).Selected = True Then
                        ' The trimmed text of column 0 is converted to Integer on assignment; a
                        ' value that is not numeric throws here.
                        ID = Trim(DataGridView1.Rows(va1).Cells(0).Value)
                        p1 = Trim(DataGridView1.Rows(va1).Cells(5).Value)
                        p2 = Trim(DataGridView1.Rows(va1).Cells(6).Value)
                        p3 = Trim(DataGridView1.Rows(va1).Cells(7).Value)
                    End If

                Next va1
            Else
                MsgBox("Вы выбрали больше одной строки !" & vbCrLf & _
                       "Удаление разрешено только одной строки за один раз!", MsgBoxStyle.Exclamation, "Регистр")
                Exit Sub
            End If
        End If
        If selrow = 0 Then
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Регистр")
        Else
            Dim Row_Persona As Integer = Persona.REG_PERSONA.Count
            For v3 = 0 To Row_Persona - 1 'Обход REGPERSONA по ID пациента
                ' The Integer ID is compared with trimmed string text, so VB converts the text to
                ' a number before the comparison.
                If ID = Trim(Persona.REG_PERSONA.Rows(v3).Item("ID")) Then 'Поиск ID пациента
                    Dim Dialog2 As DialogResult
                    status = Trim(Persona.REG_PERSONA.Rows(v3).Item("Status"))

                    Me.Cursor = Cursors.WaitCursor 'Песочные часы
                    Dim vop As String = 1
                    D_RIGHT.Clear()
                    D_RIGHT.Merge(WebServiceD_RIGHT.CallD_RIGHT(KAT, status, vop)) 'Вызов процедуры проверки прав
                    ' Only the first row of the reply is read, so a reply with no rows throws
                    ' here. A REZ of 1 grants the action, and any other value refuses it with the
                    ' status shown.
                    Dim Rez1 = D_RIGHT.D_RIGHT.Rows(0).Item("REZ").ToString
                    If Rez1 = 1 Then 'Право на удаление ФИО
                        Dialog2 = MsgBox("Вы пометили на удаление пациента :" & vbCrLf & _
                                p1 & " " & p2 & " " & p3 & vbCrLf & "Удалить иформацию из базы ?", MsgBoxStyle.OkCancel, "Регистр")
                        If Dialog2 = System.Windows.Forms.DialogResult.OK Then 'Кнопка Щелкнул ОК
                            ' Delete only marks the row. The upload sends it as a deletion, and
                            ' AcceptChanges then removes it from the table. That shrinks the
                            ' table, which is why the loop exits right after.
                            Persona.REG_PERSONA.Rows(v3).Delete()  'Помечаем на удаление
                            BindingSource2.EndEdit()
                            Persona.Merge(WebServicePERSONA.REGPERSONA_UP(Persona))
                            Persona.AcceptChanges()
                            MsgBox("Данные о пациенте успешно удалены из централизованной базы !", MsgBoxStyle.Information, "Регистр")
                            Me.Cursor = Cursors.Default
                            Exit For
                        Else
                            ' On Cancel the loop goes on without Exit For, so any later Persona
                            ' row with the same ID gets the same rights check and prompt.
                            Me.Cursor = Cursors.Default
                        End If
                    Else
                        MsgBox("Действие запрещено!" & vbCrLf & "Статус пациента =" & status, MsgBoxStyle.Critical, "Регистр")
                        Me.Cursor = Cursors.Default
                        Exit For
                    End If

                End If

            Next v3
        End If
    End Sub

    ''' <summary>
    ''' The worker must start before ShowDialog, because ShowDialog blocks until the dialog closes.
    ''' RunWorkerCompleted normally closes the dialog. If the user cancels instead, the worker is
    ''' only asked to stop, and it notices this after finishing its current row.
    ''' </summary>
    Private Sub ПровекаНезаполненныеОбязательныеПоляToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПровекаНезаполненныеОбязательныеПоляToolStripMenuItem.Click
        BackgroundWorker1.RunWorkerAsync()
        Dim blank = provnull_regpersona.ShowDialog()
        If blank = Windows.Forms.DialogResult.Cancel Then
            BackgroundWorker1.CancelAsync()
            provnull_regpersona.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs off the UI thread. For each row it looks up the row's profile (cell 20) through
    ''' WebServiceMKB and marks the row pink when no code is found. It then marks the row coral when
    ''' any of twelve required cells is empty, so coral wins when both apply. Example: a row with a
    ''' known profile but an empty cell 18 ends coral. A fully filled row whose profile returns no
    ''' SPR_MKB rows ends pink.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim Row As Integer = DataGridView1.Rows.Count
        For p = 0 To Row - 1
            ' ToString on a DBNull cell gives an empty string, which then counts as an unfilled
            ' field. A cell whose Value is Nothing throws instead.
            Dim Familia As String = Trim(DataGridView1.Rows(p).Cells(1).Value.ToString)
            Dim P1 As String = Trim(DataGridView1.Rows(p).Cells(5).Value.ToString)
            Dim P2 As String = Trim(DataGridView1.Rows(p).Cells(6).Value.ToString)
            Dim P3 As String = Trim(DataGridView1.Rows(p).Cells(7).Value.ToString)
            Dim NEWDSEX As String = Trim(DataGridView1.Rows(p).Cells(13).Value.ToString)
            Dim SURL As String = Trim(DataGridView1.Rows(p).Cells(11).Value.ToString)
            Dim SURB As String = Trim(DataGridView1.Rows(p).Cells(12).Value.ToString)
            Dim IDRAYON As String = Trim(DataGridView1.Rows(p).Cells(14).Value.ToString)
            Dim IDOT As String = Trim(DataGridView1.Rows(p).Cells(19).Value.ToString)
            Dim DTSROKDIAGNOS As String = Trim(DataGridView1.Rows(p).Cells(17).Value.ToString)
            Dim CODMKB As String = Trim(DataGridView1.Rows(p).Cells(18).Value.ToString)
            Dim UR_LIV As String = Trim(DataGridView1.Rows(p).Cells(10).Value.ToString)
            Dim IDPROFIL As String = Trim(DataGridView1.Rows(p).Cells(20).Value.ToString)
            ' MKB_kodmkb is cleared before each merge, so the row count and Rows(0) below reflect
            ' only this row's profile.
            MKB_kodmkb.Clear()
            MKB_kodmkb.Merge(WebServiceMKB.MKB_VIAKODMRD(Trim(IDPROFIL)))
            Dim RowMKB_VIAKODMKB As Integer = MKB_kodmkb.SPR_MKB.Count
            If RowMKB_VIAKODMKB <> 0 Then
                Dim idmkb10 As String = MKB_kodmkb.SPR_MKB.Rows(0).Item("KOD_XML_MOSKVA").ToString
                ' The jump skips the pink marking when the first matching row has a non-empty
                ' KOD_XML_MOSKVA.
                If idmkb10 <> vbNullString Then GoTo Loop1
            End If
            ' Pink means the profile has no matching diagnosis code. The coral check below can
            ' still override it. The grid is the form's, so its colours are set on the form's thread.
            Invoke(Sub() DataGridView1.Rows(p).Cells(0).Style.BackColor = Color.LightPink)  ' Необходим ввод диагноза, соответствующего профилю!
Loop1:      If Familia = vbNullString Or P1 = vbNullString Or P2 = vbNullString Or P3 = vbNullString Or _
                    NEWDSEX = vbNullString Or SURL = vbNullString Or SURB = vbNullString Or IDRAYON = vbNullString Or _
                    IDOT = vbNullString Or DTSROKDIAGNOS = vbNullString Or CODMKB = vbNullString Or UR_LIV = vbNullString Then
                Invoke(Sub() DataGridView1.Rows(p).Cells(0).Style.BackColor = Color.LightCoral)  'Полное незаполнение обязательных полей
            End If
            ' Cancellation is checked once per row, after that row's colours are set. Setting
            ' e.Cancel makes RunWorkerCompleted report the run as cancelled.
            If BackgroundWorker1.CancellationPending Then
                e.Cancel = True
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Raised on the UI thread after DoWork returns, whether the run finished, was cancelled or
    ''' threw. Closing the dialog here ends the ShowDialog call in the check handler.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        provnull_regpersona.Close()
    End Sub

    ''' <summary>
    ''' Sets the patient's status to 31, which the tooltip list calls an exclusion notice created by
    ''' the LPU. Selection and lookup work as in the delete handler, with rights code 4. Unlike the
    ''' delete handler, it also leaves the loop when the user cancels.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim selrow As Integer = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected) 'выделенные строки
        Dim Row As Integer = DataGridView1.Rows.Count 'Общее число строк
        Dim ID As Integer
        Dim F As String
        Dim I As String
        Dim O As String
        Dim status As String
        If selrow > 0 Then  'Если выбраны строки
            If selrow = 1 Then 'Если выбрана только одна строка

                For va1 = 0 To Row - 1 'Обход всей таблицы
                    If DataGridView1.Rows(va1).Selected = True Then
                        ID = Trim(DataGridView1.Rows(va1).Cells(0).Value)
                        F = Trim(DataGridView1.Rows(va1).Cells(5).Value)
                        I = Trim(DataGridView1.Rows(va1).Cells(6).Value)
                        O = Trim(DataGridView1.Rows(va1).Cells(7).Value)
                    End If

                Next va1
            Else
                MsgBox("Вы выбрали больше одной строки !", MsgBoxStyle.Exclamation, "Регистр")
                Exit Sub
            End If
        End If
        If selrow = 0 Then
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Регистр")
        Else
            Dim Row_Persona As Integer = Persona.REG_PERSONA.Count
            For v3 = 0 To Row_Persona - 1 'Обход REGPERSONA по ID пациента
                If ID = Trim(Persona.REG_PERSONA.Rows(v3).Item("ID")) Then 'Поиск ID пациента
                    Dim Dialog3 As DialogResult
                    status = Trim(Persona.REG_PERSONA.Rows(v3).Item("Status"))
                    Me.Cursor = Cursors.WaitCursor 'Песочные часы
                    Dim vop As String = 4
                    D_RIGHT.Clear()
                    D_RIGHT.Merge(WebServiceD_RIGHT.CallD_RIGHT(KAT, status, vop)) 'Вызов процедуры проверки прав
                    Dim Rez1 = D_RIGHT.D_RIGHT.Rows(0).Item("REZ").ToString
                    If Rez1 = 1 Then 'Право на формирование извещения
                        Dialog3 = MsgBox("Вы формируете извещение об исключении пациента из регистра:" & vbCrLf & F & " " & I & " " & O & vbCrLf & _
                               "              Продолжить?", MsgBoxStyle.OkCancel, "Регистр")
                        If Dialog3 = System.Windows.Forms.DialogResult.OK Then 'Кнопка Щелкнул ОК
                            ' The status is written to the Persona row itself, not to the grid
                            ' cell. EndEdit and the upload then send the change as a modified row.
                            Persona.REG_PERSONA.Rows(v3).Item("Status") = "31"
                            BindingSource2.EndEdit()
                            Persona.Merge(WebServicePERSONA.REGPERSONA_UP(Persona))
                            Persona.AcceptChanges()
                            MsgBox("Статус установлен в состояние : <31 -Извещение об исключении сформировано ЛПУ>!", MsgBoxStyle.Information, "Регистр")
                            Me.Cursor = Cursors.Default
                            Exit For
                        Else
                            Me.Cursor = Cursors.Default
                            Exit For
                        End If
                    Else
                        MsgBox("Действие запрещено!" & vbCrLf & "Статус пациента =" & status, MsgBoxStyle.Critical, "Регистр")
                        Me.Cursor = Cursors.Default
                        Exit For
                    End If

                End If

            Next v3
        End If
    End Sub

    ''' <summary>
    ''' Sets the status back to 40 ("included in the register"), reversing an exclusion notice. It
    ''' works like the status-31 handler but asks for rights with code 7.
    ''' </summary>
    Private Sub ВозвратИзвещенияОбИсключенииToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВозвратИзвещенияОбИсключенииToolStripMenuItem.Click
        Dim selrow As Integer = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected) 'выделенные строки
        Dim Row As Integer = DataGridView1.Rows.Count 'Общее число строк
        Dim ID As Integer
        Dim F As String
        Dim I As String
        Dim O As String
        Dim status As String
        If selrow > 0 Then  'Если выбраны строки
            If selrow = 1 Then 'Если выбрана только одна строка
                For va1 = 0 To Row - 1 'Обход всей таблицы
                    If DataGridView1.Rows(va1).Selected = True Then
                        ID = Trim(DataGridView1.Rows(va1).Cells(0).Value)
                        F = Trim(DataGridView1.Rows(va1).Cells(5).Value)
                        I = Trim(DataGridView1.Rows(va1).Cells(6).Value)
                        O = Trim(DataGridView1.Rows(va1).Cells(7).Value)
                    End If

                Next va1
            Else
                MsgBox("Вы выбрали больше одной строки !", MsgBoxStyle.Exclamation, "Регистр")
                Exit Sub
            End If
        End If
        If selrow = 0 Then
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Регистр")
        Else
            Dim Row_Persona As Integer = Persona.REG_PERSONA.Count
            For v3 = 0 To Row_Persona - 1 'Обход REGPERSONA по ID пациента
                If ID = Trim(Persona.REG_PERSONA.Rows(v3).Item("ID")) Then 'Поиск ID пациента
                    Dim Dialog4 As DialogResult
                    status = Trim(Persona.REG_PERSONA.Rows(v3).Item("Status"))
                    Me.Cursor = Cursors.WaitCursor 'Песочные часы
                    Dim vop As String = 7
                    D_RIGHT.Clear()
                    D_RIGHT.Merge(WebServiceD_RIGHT.CallD_RIGHT(KAT, status, vop)) 'Вызов процедуры проверки прав
                    Dim Rez1 = D_RIGHT.D_RIGHT.Rows(0).Item("REZ").ToString
                    If Rez1 = 1 Then 'Право на формирование извещения
                        Dialog4 = MsgBox("Вы формируете возврат Извещения об исключении пациента из регистра :" & vbCrLf & F & " " & I & " " & O & vbCrLf & _
                               "                     Продолжить?", MsgBoxStyle.OkCancel, "Регистр")
                        If Dialog4 = System.Windows.Forms.DialogResult.OK Then 'Кнопка Щелкнул ОК
                            Persona.REG_PERSONA.Rows(v3).Item("Status") = "40"
                            BindingSource2.EndEdit()
                            Persona.Merge(WebServicePERSONA.REGPERSONA_UP(Persona))
                            Persona.AcceptChanges()
                            MsgBox("Статус установлен в состояние : <40 -Включен в регистр>!", MsgBoxStyle.Information, "Регистр")
                            Me.Cursor = Cursors.Default
                            Exit For
                        Else
                            Me.Cursor = Cursors.Default
                            Exit For
                        End If
                    Else
                        MsgBox("Действие запрещено!" & vbCrLf & "Статус пациента =" & status, MsgBoxStyle.Critical, "Регистр")
                        Me.Cursor = Cursors.Default
                        Exit For
                    End If

                End If

            Next v3
        End If
    End Sub

    ''' <summary>
    ''' Sets a hover text on the status cells in column 22 from the status value. Equals on the
    ''' boxed value matches only an Integer of the same number, so, for example, a Long 40 gets no
    ''' text. An unlisted value leaves whatever tooltip the cell already had.
    ''' </summary>
    Public Sub dataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.ColumnIndex = DataGridView1.Columns(22).Index Then
            If e.Value IsNot Nothing Then
                With DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
                    If e.Value.Equals(0) Then
                        .ToolTipText = " 0 -Начальная загрузка "
                    ElseIf e.Value.Equals(40) Then
                        .ToolTipText = " 40 -Включен в регистр "
                    ElseIf e.Value.Equals(50) Then
                        .ToolTipText = " 50 -Исключен из Регистра "
                    ElseIf e.Value.Equals(11) Then
                        .ToolTipText = " 11 -Направление на включение сформировано ЛПУ"
                    ElseIf e.Value.Equals(12) Then
                        .ToolTipText = " 12 -Направление на включение утверждено ОУЗ территории РФ"
                    ElseIf e.Value.Equals(13) Then
                        .ToolTipText = "  13-Направление на включение отправлено в МЗСР РФ"
                    ElseIf e.Value.Equals(21) Then
                        .ToolTipText = " 21 -Направление о внесении изменений сформировано ЛПУ"
                    ElseIf e.Value.Equals(22) Then
                        .ToolTipText = "  22-Направление о внесении изменений утверждено ОУЗ территории РФ"
                    ElseIf e.Value.Equals(23) Then
                        .ToolTipText = " 23 -Направление о внесении изменений отправлено в МЗСР РФ"
                    ElseIf e.Value.Equals(31) Then
                        .ToolTipText = " 31 -Извещение об исключении сформировано ЛПУ"
                    ElseIf e.Value.Equals(32) Then
                        .ToolTipText = " 32 -Извещение об исключении утверждено ОУЗ территории РФ"
                    ElseIf e.Value.Equals(33) Then
                        .ToolTipText = " 33 -Извещение об исключении отправлено в МЗСР РФ "
                    ElseIf e.Value.Equals(60) Then
                        .ToolTipText = "60 -Откреплен"
                    ElseIf e.Value.Equals(70) Then
                        .ToolTipText = "70 -Прикреплен другим ЛПУ"
                    End If
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens Podrobno for the one selected row only. Its ID goes into the shared idp first, so that
    ''' value is already set when the modal window opens.
    ''' </summary>
    Private Sub ПодробноToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПодробноToolStripMenuItem.Click
        Dim selr As Integer = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)
        Dim Row As Integer = DataGridView1.Rows.Count
        If selr > 1 Then
            MsgBox("Вы выбрали больше одной строки !", MsgBoxStyle.Exclamation, "Регистр")
        ElseIf selr = 0 Then
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Регистр")
        ElseIf selr = 1 Then
            For v1 = 0 To Row - 1
                If DataGridView1.Rows(v1).Selected = True Then
                    ' The cell value converts implicitly to Integer; Exit For stops at the first
                    ' selected row, which is the only one here.
                    idp = DataGridView1.Rows(v1).Cells(0).Value
                    Exit For
                End If
            Next
            Podrobno.ShowDialog()
        End If
    End Sub


End Class
