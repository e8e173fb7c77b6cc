' Menu handlers of the Kontrol form that work on the checked prescription registry. The registry
' is held in DataSet3's first table and shown in DataGridView3 through BindingSource5. Every
' handler stops with a message when that table has no rows. Cell 13 of a grid row holds the
' control status: 0 failed, 1 passed, 2 failed but accepted by hand, as the print titles name
' them. After status, filter or sort changes the handlers repaint cell 0 pink, green or yellow
' from that status. Accepting toggles a status, filtering narrows both BindingSource5 and
' view_DS3, printing feeds view_DS3 to a FastReport template, and the results handler totals the
' rows visible through BindingSource5.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Web.Services.Protocols

Partial Public Class Kontrol
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles manual acceptance for the single selected grid row. Status 0 becomes 2 and 2 becomes
    ''' 0 for every DataSet3 row sharing its SN_LR, while status 1 is only reported. It refuses when
    ''' the registry is already approved, or when zero or several rows are selected.
    ''' </summary>
    Private Sub ПринятьToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ПринятьToolStripMenuItem.Click

        Dim i_max, i, j As Integer
        Dim imax As Integer
        Dim rowIndex As Integer

        Dim count_result_data2, count_result_data3 As Integer

        count_result_data3 = DataSet3.Tables(0).Rows.Count
        If count_result_data3 = 0 Then
            MsgBox("Отсутствуют рецепты, прошедшие контроль!", MsgBoxStyle.Exclamation, "Контроль")
            Exit Sub
        End If
        reestr.Clear()
        ' The approval list is reloaded from the web service on each click, so an approval made
        ' since the form opened is seen before any status changes.
        reestr.Merge(WebServiceKONTROL.REESTRAPT_GET)
        ' A match on the current registry number and date with UTV true means the results are
        ' approved and may not change. N_schet and D_schet go into the filter text as they are.
        BindingSource7.Filter = "num='" + N_schet + "' and DATE='" + D_schet + "' and UTV='true'"
        If BindingSource7.Count > 0 Then
            BindingSource7.RemoveFilter()
            MsgBox("Результаты контроля реестра рецептов с номером №  " + N_schet + "   и датой " + D_schet + " Утверждены! Действие выполнить невозможно!", MsgBoxStyle.Exclamation, "Контроль")
            Exit Sub
        End If
        Dim L_V As String
        Dim SEL_C As Integer
        SEL_C = DataGridView3.Rows.GetRowCount(DataGridViewElementStates.Selected)
        If SEL_C > 0 Then


            If SEL_C = 1 Then
                ' The binding-source position is used as a grid row index, which holds only while
                ' the grid shows BindingSource5's rows in the same order.
                rowIndex = BindingSource5.Position
                L_V = DataGridView3.Rows(rowIndex).Cells(0).Value
                ' Narrowing BindingSource5 to the selected SN_LR brings the first row of that
                ' group to grid index 0.
                BindingSource5.Filter = "SN_LR='" & DataGridView3.Rows(rowIndex).Cells(0).Value & "'"
                i_max = BindingSource5.Count()
                count_result_data2 = DataSet3.Tables(0).Rows.Count
                ' The loop body ends in Exit For, so only row 0 of the filtered grid is examined,
                ' and its status decides the change for the whole SN_LR group. Example: if row 0
                ' holds 0, its cell becomes 2 and yellow, and every DataSet3 row with the same
                ' trimmed SN_LR gets STATUS 2.
                For i = 0 To i_max - 1
                    Dim ZN_NM As String = DataGridView3.Rows(i).Cells(13).Value.ToString
                    ' The string from cell 13 is compared numerically with the Case values.
                    Select Case ZN_NM
                        Case 0
                            DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.Yellow
                            DataGridView3.Rows(i).Cells(13).Value = 2
                            For j = 0 To count_result_data2 - 1
                                ' Trim on both sides lets padded SN_LR values match the selected
                                ' one.
                                If Trim(DataSet3.Tables(0).Rows(j).Item("SN_LR")) = Trim(L_V) Then DataSet3.Tables(0).Rows(j).Item("STATUS") = 2
                            Next
                        Case 2
                            DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.LightPink
                            DataGridView3.Rows(i).Cells(13).Value = 0
                            For j = 0 To count_result_data2 - 1
                                If Trim(DataSet3.Tables(0).Rows(j).Item("SN_LR")) = Trim(L_V) Then DataSet3.Tables(0).Rows(j).Item("STATUS") = 0
                            Next
                        Case 1
                            MsgBox("Данная строка реестра уже принята !", MsgBoxStyle.Information, "Контроль")

                    End Select
                    Exit For
                Next
                ' Removing the filter brings back the full list. The loop below then repaints
                ' every row from cell 13, so the toggled group shows its new colour.
                BindingSource5.RemoveFilter()
                DataGridView3.Rows(rowIndex).Selected = False


                imax = DataGridView3.RowCount
                For j = 0 To imax - 1
                    Dim ZN_NM As String = DataGridView3.Rows(j).Cells(13).Value.ToString
                    Select Case ZN_NM
                        Case 0
                            DataGridView3.Rows(j).Cells(0).Style.BackColor = Color.LightPink
                        Case 1
                            DataGridView3.Rows(j).Cells(0).Style.BackColor = Color.LightGreen
                        Case 2
                            DataGridView3.Rows(j).Cells(0).Style.BackColor = Color.Yellow
                    End Select
                Next
            Else
                MsgBox("Вы выбрали больше одной строки !", MsgBoxStyle.Exclamation, "Контроль")
                Exit Sub

            End If
        End If

        ' Reached with no selection; the multi-selection branch has already left the method.
        If SEL_C = 0 Then
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Контроль")
        End If
    End Sub

    ''' <summary>
    ''' Builds a FastReport preview of view_DS3, so it prints whatever rows the last filter choice
    ''' left in that view.
    ''' </summary>
    Private Sub ПечатьРеестраToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ПечатьРеестраToolStripMenuItem.Click
        Dim count_result_data3 As Integer
        Dim filtr_str As String

        count_result_data3 = DataSet3.Tables(0).Rows.Count
        If count_result_data3 = 0 Then
            MsgBox("Отсутствуют рецепты, прошедшие контроль!", MsgBoxStyle.Exclamation, "Контроль")
            Exit Sub
        End If

        ' The title follows FILTRKONTROL's last choice. filtr_tip 1, 0 and 2 name passed, failed
        ' and hand-accepted rows, and an unchecked filter means the whole registry.
        If FILTRKONTROL.checked = 1 Then
            Select Case FILTRKONTROL.filtr_tip
                Case 1
                    filtr_str = "Рецепты прошедшие контроль"
                Case 0
                    filtr_str = "Рецепты не прошедшие контроль"
                Case 2
                    filtr_str = "Рецепты не прошедшие контроль, но принятые вручную"
            End Select
        Else
            filtr_str = "Полный реестр рецептов"
        End If
        ' The previous report is disposed, and a fresh one is loaded from reestr_kontrol.frx in
        ' the program folder on each print.
        If Report1 IsNot Nothing Then Report1.Dispose()
        Report1 = New FastReport.Report
        Report1.Load(Application.StartupPath + "\reestr_kontrol.frx")
        ' The template reads its rows under this registered name, so the two names must match.
        Report1.RegisterData(view_DS3, "reestr_kontrol")

        Report1.SetParameterValue("reestr_N", MaskedTextBox1.Text)
        Report1.SetParameterValue("reestr_D", MaskedTextBox2.Text)
        Report1.SetParameterValue("reestr_T", MaskedTextBox3.Text)
        Report1.SetParameterValue("Filtr_str", filtr_str)


        Report1.Show()
    End Sub

    ''' <summary>
    ''' Looks up Find.str_find in the column the grid is currently sorted by and moves
    ''' BindingSource5 to the first match. The Find dialog opens before the empty-table check, so a
    ''' value can be typed and then ignored.
    ''' </summary>
    Private Sub ПоискToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ПоискToolStripMenuItem.Click
        Dim client_form2 As New Find
        Dim result As DialogResult
        Dim count_result_data3 As Integer
        Dim index As Integer
        Dim Colomn_str As String
        Dim FIND_NAME As String
        Dim rowIndex As Integer

        result = client_form2.ShowDialog
        count_result_data3 = DataSet3.Tables(0).Rows.Count
        If count_result_data3 = 0 Then
            MsgBox("Отсутствуют рецепты, прошедшие контроль!", MsgBoxStyle.Exclamation, "Контроль")
            Exit Sub
        End If
        If result <> DialogResult.Cancel Then
            If DataGridView3.SortedColumn Is Nothing Then
                MsgBox("Отсортируйте таблицу по колонке, в которой нужно искать !", MsgBoxStyle.Exclamation, "Поиск")
                Exit Sub
            End If
            ' OK also selects the found grid row; any other result that is not Cancel only moves
            ' the position.
            If result = DialogResult.OK Then

                ' The search runs on whichever column the grid is sorted by. A value that does not
                ' fit the column type jumps to label 10.
                On Error GoTo 10
                index = DataGridView3.SortedColumn.Index
                Colomn_str = DataGridView3.Columns(index).DataPropertyName
                ' A result of -1 means no match and leads to the not-found message.
                rowIndex = BindingSource5.Find(Colomn_str, Find.str_find)
                If rowIndex = -1 Then
                    GoTo 11
                End If
                BindingSource5.Position = rowIndex
                ' The binding-source index serves as the grid row index here as well.
                DataGridView3.Rows(rowIndex).Selected = True
                GoTo 12
                '* err start
10:             Select Case Colomn_str
                    Case "DATE_OTP"
                        FIND_NAME = "Дата отпуска"
                    Case "KO_ALL"
                        FIND_NAME = "Количество (уп.)"
                    Case "SL_ALL"
                        FIND_NAME = "Сумма (руб.)"
                End Select
                MsgBox("Не верный тип данных для поиска по колонке - " + FIND_NAME + " !", MsgBoxStyle.Critical, "Поиск")
                GoTo 12
11:             MsgBox("Заданный параметр не найден !", MsgBoxStyle.Exclamation, "Поиск")
                'err end *
12:             Exit Sub
            Else
                ' The same search, but without selecting the row; errors go to label 20 and misses
                ' to label 21.
                On Error GoTo 20
                index = DataGridView3.SortedColumn.Index
                Colomn_str = DataGridView3.Columns(index).DataPropertyName
                rowIndex = BindingSource5.Find(Colomn_str, Find.str_find)
                If rowIndex = -1 Then
                    GoTo 21
                End If
                BindingSource5.Position = rowIndex
                Exit Sub
                '* err start
20:             Select Case Colomn_str
                    Case "DATE_OTP"
                        FIND_NAME = "Дата отпуска"
                    Case "KO_ALL"
                        FIND_NAME = "Количество (уп.)"
                    Case "SL_ALL"
                        FIND_NAME = "Сумма (руб.)"
                End Select
                MsgBox("Не верный тип данных для поиска по колонке - " + FIND_NAME + " !", MsgBoxStyle.Critical, "Поиск")
                GoTo 22
21:             MsgBox("Заданный параметр не найден !", MsgBoxStyle.Exclamation, "Поиск")
                'err end *
22:             Exit Sub

            End If
        End If
    End Sub


    ''' <summary>
    ''' Filters the grid and the print view to one status chosen in FILTRKONTROL, or clears the grid
    ''' filter on Abort. Either way it repaints the row colours.
    ''' </summary>
    Private Sub ФильтрToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ФильтрToolStripMenuItem1.Click
        Dim count_result_data3 As Integer

        count_result_data3 = DataSet3.Tables(0).Rows.Count
        If count_result_data3 = 0 Then
            MsgBox("Отсутствуют рецепты, прошедшие контроль!", MsgBoxStyle.Exclamation, "Контроль")
            Exit Sub
        End If

        Dim z As Integer

        Dim result As DialogResult = FILTRKONTROL.ShowDialog
        ' The view is rebuilt unfiltered when the dialog closes with OK or Abort, so only OK narrows
        ' the rows the report prints; Cancel leaves the view as it was.
        If result <> Windows.Forms.DialogResult.Cancel Then view_DS3 = New DataView(Me.DataSet3.DataTable1)
        If result = Windows.Forms.DialogResult.OK Then

            z = FILTRKONTROL.filtr_tip
            ' The status is compared as text: for example, filtr_tip 2 gives STATUS='2'.
            BindingSource5.Filter = "STATUS='" + CStr(z) + "'"
            view_DS3.RowFilter = "STATUS='" + CStr(z) + "'"
            ' PictureBox1 marks that a filter is active; Abort hides it again.
            PictureBox1.Visible = True
            Dim imax, i As Integer
            imax = DataGridView3.RowCount
            For i = 0 To imax - 1
                Dim ZN_NM As String = DataGridView3.Rows(i).Cells(13).Value.ToString
                Select Case ZN_NM
                    Case 0
                        DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.LightPink
                    Case 1
                        DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.LightGreen
                    Case 2
                        DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.Yellow
                End Select
            Next
        End If
        If result = Windows.Forms.DialogResult.Abort Then
            ' Abort clears only BindingSource5, since view_DS3 was already rebuilt unfiltered
            ' above.
            BindingSource5.RemoveFilter()
            PictureBox1.Visible = False
            Dim imax, i As Integer
            imax = DataGridView3.RowCount
            For i = 0 To imax - 1
                Dim ZN_NM As String = DataGridView3.Rows(i).Cells(13).Value.ToString
                Select Case ZN_NM
                    Case 0
                        DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.LightPink
                    Case 1
                        DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.LightGreen
                    Case 2
                        DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.Yellow
                End Select
            Next
        End If

    End Sub

    ''' <summary>
    ''' Totals the rows visible through BindingSource5 and shows them in an InformRPkontrol dialog.
    ''' The totals are the row count, SN_LR groups by status, sums by status, and the number of
    ''' cell-14 runs.
    ''' </summary>
    Private Sub РезультатыКонтроляToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles РезультатыКонтроляToolStripMenuItem.Click
        Dim INFORM_RP_KONTROL As New InformRPkontrol
        Dim count_result_data3 As Integer
        Dim i_max, S_SN_LR, LPU, S_N, SS, RUCHN As Integer
        Dim SUM_ALL, SUM_ALL_N1, SUM_ALL_N2, SUM_ALL_N3 As Decimal
        Dim SN_LR, SN_LR_PRED As String
        Dim Status As Integer
        Dim SN_KORP, SN_KORP_PRED As String


        count_result_data3 = DataSet3.Tables(0).Rows.Count
        If count_result_data3 = 0 Then
            MsgBox("Отсутствуют рецепты, прошедшие контроль!", MsgBoxStyle.Exclamation, "Контроль")
            Exit Sub
        End If

        ' Sorting by SN_LR puts equal values next to each other, which the change-based group
        ' count below relies on.
        BindingSource5.Sort = "SN_LR"
        Dim imax, i As Integer
        imax = DataGridView3.RowCount
        For i = 0 To imax - 1
            Dim ZN_NM As String = DataGridView3.Rows(i).Cells(13).Value.ToString
            Select Case ZN_NM
                Case 0
                    DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.LightPink
                Case 1
                    DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.LightGreen
                Case 2
                    DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.Yellow
            End Select
        Next
        ' Figures come from BindingSource5, so an active status filter limits every count and sum
        ' below. TextBox3 still gets the row count of the whole table.
        i_max = BindingSource5.Count()
        SUM_ALL = 0
        SUM_ALL_N2 = 0
        SUM_ALL_N1 = 0
        SUM_ALL_N3 = 0
        S_SN_LR = 0
        LPU = 0
        SS = 0
        RUCHN = 0
        SN_LR_PRED = Nothing
        For i = 0 To i_max - 1
            BindingSource5.Position = i
            Status = Trim(DataGridView3.Rows(i).Cells(13).Value.ToString)
            SN_LR = Trim(DataGridView3.Rows(i).Cells(0).Value.ToString)
            ' Cell 9's text is converted to Decimal on each addition. Status 1 adds to SUM_ALL_N2,
            ' 0 to SUM_ALL_N1 and 2 to SUM_ALL_N3.
            SUM_ALL += DataGridView3.Rows(i).Cells(9).Value.ToString
            Select Case Status
                Case 1
                    SUM_ALL_N2 += DataGridView3.Rows(i).Cells(9).Value.ToString
                Case 0
                    SUM_ALL_N1 += DataGridView3.Rows(i).Cells(9).Value.ToString
                Case 2
                    SUM_ALL_N3 += DataGridView3.Rows(i).Cells(9).Value.ToString
            End Select

            ' A new group starts when SN_LR differs from the previous row's. For example, A, A, B
            ' gives S_SN_LR 2, and each group is counted under the status of its first row in this
            ' order.
            If SN_LR <> SN_LR_PRED Then
                S_SN_LR += 1
                Select Case Status
                    Case 1
                        LPU += 1
                    Case 0
                        SS += 1
                    Case 2
                        RUCHN += 1
                End Select

            End If

            SN_LR_PRED = SN_LR
        Next


        ' Re-sorting by SS orders the rows for the second count, which counts changes of cell 14
        ' between neighbouring rows. i_max from the first pass still fits, because sorting keeps
        ' the row count.
        BindingSource5.Sort = "SS"
        Dim imax1, i1 As Integer
        imax1 = DataGridView3.RowCount
        For i1 = 0 To imax1 - 1
            Dim ZN_NM As String = DataGridView3.Rows(i1).Cells(13).Value.ToString
            Select Case ZN_NM
                Case 0
                    DataGridView3.Rows(i1).Cells(0).Style.BackColor = Color.LightPink
                Case 1
                    DataGridView3.Rows(i1).Cells(0).Style.BackColor = Color.LightGreen
                Case 2
                    DataGridView3.Rows(i1).Cells(0).Style.BackColor = Color.Yellow
            End Select
        Next
        SN_KORP_PRED = Nothing
        S_N = 0
        For i = 0 To i_max - 1
            BindingSource5.Position = i
            SN_KORP = Trim(DataGridView3.Rows(i).Cells(14).Value.ToString)

            If SN_KORP <> SN_KORP_PRED Then
                S_N += 1
            End If
            SN_KORP_PRED = SN_KORP
        Next

        INFORM_RP_KONTROL.TextBox3.Text = count_result_data3
        INFORM_RP_KONTROL.TextBox12.Text = S_N
        INFORM_RP_KONTROL.TextBox1.Text = MaskedTextBox1.Text
        INFORM_RP_KONTROL.TextBox2.Text = MaskedTextBox2.Text
        INFORM_RP_KONTROL.TextBox11.Text = MaskedTextBox3.Text
        INFORM_RP_KONTROL.TextBox10.Text = S_SN_LR
        ' Sums are formatted as currency in the current culture.
        INFORM_RP_KONTROL.TextBox9.Text = SUM_ALL.ToString("C")
        INFORM_RP_KONTROL.TextBox6.Text = LPU
        INFORM_RP_KONTROL.TextBox13.Text = RUCHN
        INFORM_RP_KONTROL.TextBox8.Text = SS
        INFORM_RP_KONTROL.TextBox5.Text = SUM_ALL_N2.ToString("C")
        INFORM_RP_KONTROL.TextBox4.Text = SUM_ALL_N3.ToString("C")
        INFORM_RP_KONTROL.TextBox7.Text = SUM_ALL_N1.ToString("C")
        ' This is the share of the total sum that was accepted, either by passing control or by
        ' hand. For example, (600 + 150) / 1000 shows as 75%. A zero SUM_ALL leaves the box
        ' empty.
        If SUM_ALL <> 0 Then INFORM_RP_KONTROL.TextBox14.Text = ((SUM_ALL_N2 + SUM_ALL_N3) / SUM_ALL).ToString("P")
        INFORM_RP_KONTROL.ShowDialog()

    End Sub


End Class
