' Shows a register of records in DataGridView3 through BindingSource5 and offers three menu
' actions: a detail view that fills the Recept_blank dialog from one selected record, a filter
' that fills FILTRKONTROL's combo boxes and applies its choices, and a search on the grid's sorted
' column through the Find dialog. The detail and filter paths end the same way. They build one
' filter expression from FILTRKONTROL's fields, set it on BindingSource5 and view_DS3, write a
' caption to Label2 and recolor the first cell of each grid row from the value in cell 13. Codes
' are turned into names by scanning tables from Dopusk, APTEKA, ERROR_RP and the result of
' WebServiceMKB.MKB_VIAKODMRD.
Imports System.DateTime

Partial Public Class ReestrRP_podrobno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Table 0 holds the register rows. The filter and search handlers stop with a message when it
    ''' is empty, and its DataTable1 backs the view_DS3 that the filter handler creates.
    ''' </summary>
    Friend WithEvents DataSet3 As REGISTR.DataSet3
    ''' <summary>
    ''' Filters, positions and searches are all applied through this binding source. Its Position is
    ''' used as a DataGridView3 row index, so the grid's row order is expected to follow the source.
    ''' </summary>
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Cells are read by index, not by name. For example, cell 0 holds the SN_LR value, cells 10 to
    ''' 12 hold error codes and cell 13 holds the value that drives the row colors.
    ''' </summary>
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Shows the text of the combo box whose code was used in the C_OGRN or A_COD filter clause. It
    ''' is shown for OK results and hidden when the filter dialog returns Abort.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Its first table is rebuilt on each filter request with C_OGRN and M_NAMES pairs, and it
    ''' becomes ComboBox1's list in FILTRKONTROL.
    ''' </summary>
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    ''' <summary>
    ''' Cell 8 of each row supplies the C_OGRN codes for ComboBox1's list.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents C_OGRN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents A_COD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_PFS As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' BindingSource1 and BindingSource2 take this object as their data source, with the member
    ''' APT_RP_L.
    ''' </summary>
    Public APT_RP As localhost18.APT_RP1
    ''' <summary>
    ''' The first table is indexed by position: an error code N read from the grid selects row N -
    ''' 1, and that row's MEMO text is shown.
    ''' </summary>
    Public ERROR_RP As localhost18.ERROR1
    ''' <summary>
    ''' Shared, so every instance of the form uses the same object. MKB_VIAKODMRD is called with a
    ''' diagnosis code, and its result is merged into MKB_kodmkb.
    ''' </summary>
    Public Shared WebServiceMKB As localhost4.MKB
    ''' <summary>
    ''' Shared. Its TAPT table maps FO_OGRN codes to the FO_NAMEF and FO_NAMES names used in the
    ''' detail and filter handlers.
    ''' </summary>
    Public Shared APTEKA As localhost20.APTEKA1

    ''' <summary>
    ''' Shared. It is cleared before each merge, so its first table only holds the result of the
    ''' latest lookup.
    ''' </summary>
    Public Shared MKB_kodmkb As localhost4.MKB_VIAKODMKB1
    ''' <summary>
    ''' Posold keeps BindingSource5's position from before the SN_LR narrowing, so it can be
    ''' restored afterwards. pos2 is the position inside the narrowed list, and it serves as the row
    ''' index for every cell read in the detail handler.
    ''' </summary>
    Public Shared pos2, Posold As Integer

    ''' <summary>
    ''' A DataView over DataSet3.DataTable1. Its RowFilter is kept equal to BindingSource5.Filter
    ''' each time a filter is rebuilt.
    ''' </summary>
    Public view_DS3 As DataView
    ''' <summary>
    ''' filtr holds the filter expression last applied, or Nothing when no clause is active.
    ''' filtr_str holds the caption shown in Label2.
    ''' </summary>
    Public filtr, filtr_str As String
 
    ''' <summary>
    ''' The handler needs exactly one selected row. It narrows the grid to that record's SN_LR,
    ''' copies header fields and line rows into Recept_blank, and shows that dialog modally. When
    ''' the dialog closes, it rebuilds the register filter and restores the previous position.
    ''' </summary>
    Private Sub ПодробноToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПодробноToolStripMenuItem.Click
        ' Only rows in the Selected state are counted. Zero rows gives the message at the end of
        ' the handler, and more than one row gives the message in the inner Else.
        Dim RowCount As Integer = DataGridView3.Rows.GetRowCount(DataGridViewElementStates.Selected)
        Dim strsql1, strsql2 As String
        Dim i, pst, pss As Integer
        Dim ddr As DialogResult
        Dim MO_O, MO_L, MO_AD, MO_AS, MO_P, FIO, FIO_S, NAPR_O, NAPR_L, NAPR_AD, NAPR_AS, NAPR_P As String
        Dim FIO_L, FIO_O, FIO_AD, FIO_AS, FIO_P As String
        Dim TECHNOL_O, TECHNOL_L, TECHNOL_AD, TECHNOL_AS, TECHNOL_P As Integer
        Dim Registr As Integer
        Dim MO_O_Q As String
        Dim FiltrLPU As String

        Dim TLPU_count, MO_DS_COUNT, TAPT_COUNT As Integer
        Dim FIO_O_Q, NAMES_O_Q, NAMEF_O_Q, MMM As String
        Dim PosApt, MO_O_N As String
        Dim k, k4, k5 As Integer

        Dim prim, prim2, prim3 As Integer
        Dim X As Integer

        If RowCount > 0 Then
            If RowCount = 1 Then
                Registr = BindingSource5.Position
                Posold = Registr
                ' After this filter, the grid holds only the rows that share the selected row's
                ' first cell. The copy loop further down relies on this to gather the record's
                ' line items.
                BindingSource5.Filter = "SN_LR='" & DataGridView3.Rows(Registr).Cells(0).Value & "'"
                ' The position is read again because filtering can move it. Every Rows(pos2)
                ' access below depends on this value.
                pos2 = BindingSource5.Position



                ' TextBox3 gets cell 19 untrimmed, while the TLPU lookup just below compares the
                ' trimmed text of the same cell.
                Recept_blank.TextBox3.Text = DataGridView3.Rows(pos2).Cells(19).Value.ToString

                TLPU_count = Dopusk.TLPU.TLPU.Rows.Count
                MO_DS_COUNT = Dopusk.MO_DS.MO.Rows.Count

                TAPT_COUNT = APTEKA.TAPT.Rows.Count

                ' These three boxes are cleared first because each is filled only when a lookup
                ' finds a match. Without the reset, a miss would leave the previous record's name
                ' showing.
                Recept_blank.TextBox2.Text = ""
                Recept_blank.TextBox1.Text = ""
                Recept_blank.TextBox26.Text = ""
                For k = 0 To TLPU_count - 1 Step 1
                    ' The loop has no Exit For, so the last matching TLPU row wins. If no row
                    ' matches, TextBox2 stays empty.
                    If Dopusk.TLPU.TLPU.Rows(k).Item("C_OGRN") = Trim((DataGridView3.Rows(pos2).Cells(19).Value.ToString)) Then
                        Recept_blank.TextBox2.Text = Dopusk.TLPU.TLPU.Rows(k).Item("M_NAMES")
                        MO_O_Q = Dopusk.TLPU.TLPU.Rows(k).Item("MO")
                    End If
                Next

                ' This lookup chains off the first one. The MO value of the matched TLPU row
                ' selects the NAIM shown in TextBox1, and the last matching row wins here too.
                For k = 0 To MO_DS_COUNT - 1 Step 1

                    If Dopusk.MO_DS.MO.Rows(k).Item("MO") = MO_O_Q Then
                        Recept_blank.TextBox1.Text = Dopusk.MO_DS.MO.Rows(k).Item("NAIM")
                    End If
                Next





                Recept_blank.TextBox4.Text = DataGridView3.Rows(pos2).Cells(20).Value.ToString

                Recept_blank.TextBox25.Text = DataGridView3.Rows(pos2).Cells(21).Value.ToString

                Recept_blank.TextBox6.Text = DataGridView3.Rows(pos2).Cells(0).Value.ToString

                ' Keeps only the first 10 characters of the cell's text, so the text must be at
                ' least 10 characters long. The same rule holds for cells 16, 27 and 1 below.
                Recept_blank.TextBox7.Text = DataGridView3.Rows(pos2).Cells(22).Value.ToString.Substring(0, 10)
                Recept_blank.TextBox8.Text = DataGridView3.Rows(pos2).Cells(17).Value.ToString
                Recept_blank.TextBox10.Text = DataGridView3.Rows(pos2).Cells(23).Value.ToString
                Recept_blank.TextBox11.Text = DataGridView3.Rows(pos2).Cells(24).Value.ToString

                Recept_blank.TextBox9.Text = DataGridView3.Rows(pos2).Cells(5).Value.ToString


                ' Clearing before the merge stops the previous record's diagnosis rows from
                ' staying in row 0 alongside the new ones.
                MKB_kodmkb.Clear()
                MKB_kodmkb.Merge(WebServiceMKB.MKB_VIAKODMRD(Trim(DataGridView3.Rows(pos2).Cells(5).Value.ToString)))
                ' A code the service does not find leaves the diagnosis name empty.
                Recept_blank.TextBox24.Text = If(MKB_kodmkb.Tables(0).Rows.Count > 0, MKB_kodmkb.Tables(0).Rows(0).Item("NAME").ToString, "")


                Recept_blank.TextBox16.Text = DataGridView3.Rows(pos2).Cells(14).Value.ToString
                Recept_blank.TextBox17.Text = DataGridView3.Rows(pos2).Cells(18).Value.ToString
                Recept_blank.TextBox12.Text = DataGridView3.Rows(pos2).Cells(2).Value.ToString
                Recept_blank.TextBox14.Text = DataGridView3.Rows(pos2).Cells(3).Value.ToString
                Recept_blank.TextBox13.Text = DataGridView3.Rows(pos2).Cells(4).Value.ToString
                Recept_blank.TextBox15.Text = DataGridView3.Rows(pos2).Cells(16).Value.ToString.Substring(0, 10)
                Recept_blank.TextBox29.Text = DataGridView3.Rows(pos2).Cells(27).Value.ToString.Substring(0, 10)
                Recept_blank.TextBox28.Text = DataGridView3.Rows(pos2).Cells(1).Value.ToString.Substring(0, 10)

                ' Only the first 13 characters of cell 25 are compared with FO_OGRN, so a longer
                ' value such as a code with a suffix still matches. The cell text needs at least
                ' 13 characters.
                PosApt = DataGridView3.Rows(pos2).Cells(25).Value.ToString.Substring(0, 13)

                ' The last matching TAPT row sets TextBox26. If nothing matches, the box keeps the
                ' empty text set before the TLPU loop.
                For k4 = 0 To TAPT_COUNT - 1 Step 1
                    If APTEKA.TAPT.Rows(k4).Item("FO_OGRN") = PosApt Then
                        Recept_blank.TextBox26.Text = APTEKA.TAPT.Rows(k4).Item("FO_NAMEF")
                    End If
                Next

                ' Cells 10, 11 and 12 each hold an optional error code. An empty code clears the
                ' matching memo box. A number is converted implicitly and used as a 1-based row:
                ' the code "3" reads row index 2 of ERROR_RP's first table.
                MO_O_N = DataGridView3.Rows(pos2).Cells(10).Value.ToString
                Recept_blank.TextBox21.Text = MO_O_N
                If MO_O_N = "" Then
                    Recept_blank.TextBox18.Text = ""
                Else
                    Recept_blank.TextBox18.Text = ERROR_RP.Tables(0).Rows(MO_O_N - 1).Item("MEMO").ToString
                End If

                Recept_blank.TextBox22.Text = DataGridView3.Rows(pos2).Cells(11).Value.ToString
                If DataGridView3.Rows(pos2).Cells(11).Value.ToString = "" Then
                    Recept_blank.TextBox19.Text = ""
                Else
                    Recept_blank.TextBox19.Text = ERROR_RP.Tables(0).Rows(DataGridView3.Rows(pos2).Cells(11).Value.ToString - 1).Item("MEMO").ToString

                End If

                Recept_blank.TextBox23.Text = DataGridView3.Rows(pos2).Cells(12).Value.ToString
                If DataGridView3.Rows(pos2).Cells(12).Value.ToString = "" Then
                    Recept_blank.TextBox20.Text = ""
                Else
                    Recept_blank.TextBox20.Text = ERROR_RP.Tables(0).Rows(DataGridView3.Rows(pos2).Cells(12).Value.ToString - 1).Item("MEMO").ToString
                End If

                ' Emptying the dialog's dataset first makes the detail table list only the current
                ' record's lines.
                Recept_blank.DataSet1.Clear()

                ' Every row still visible in the grid after the SN_LR filter becomes one line.
                ' Cells 6, 29, 7, 8 and 9 go to NOMK_LS, C_PFS, TN, KO_ALL and SL_ALL.
                For k5 = 0 To DataGridView3.RowCount - 1 Step 1
                    Dim newRow1 As DataRow = Recept_blank.DataSet1.Tables(0).NewRow()

                    newRow1("NOMK_LS") = DataGridView3.Rows(k5).Cells(6).Value
                    newRow1("C_PFS") = DataGridView3.Rows(k5).Cells(29).Value
                    newRow1("TN") = DataGridView3.Rows(k5).Cells(7).Value
                    newRow1("KO_ALL") = DataGridView3.Rows(k5).Cells(8).Value
                    newRow1("SL_ALL") = DataGridView3.Rows(k5).Cells(9).Value

                    Recept_blank.DataSet1.Tables(0).Rows.Add(newRow1)
                    ' Each added row is committed right away, so the dialog receives rows in the
                    ' Unchanged state.
                    Recept_blank.DataSet1.AcceptChanges()
                Next k5
                ' The call blocks until Recept_blank closes. The filter rebuild below only runs
                ' after that.
                ddr = Recept_blank.ShowDialog()

                ' The OK and Cancel branches do the same steps. Either result drops the SN_LR
                ' narrowing by rebuilding the filter from FILTRKONTROL's current fields.
                If ddr = Windows.Forms.DialogResult.OK Then
                    ' The STATUS clause is added only when FILTRKONTROL.checked is 1, and
                    ' filtr_tip is written as quoted text. For example, filtr_tip 2 gives
                    ' STATUS='2'.
                    If FILTRKONTROL.checked = 1 Then
                        Dim filtr_s1 As Integer
                        filtr_s1 = FILTRKONTROL.filtr_tip
                        strsql1 = "STATUS='" & filtr_s1 & "'"
                    Else
                        strsql1 = Nothing
                    End If
                    ' ###################################################################################################
                    If FILTRKONTROL.checkedLPUAU = 1 Then
                        FiltrLPU = FILTRKONTROL.FiltrLPUAU

                        ' LPUAU picks the column: 1 filters on C_OGRN and shows ComboBox1's text,
                        ' and 2 filters on A_COD and shows ComboBox2's text. Any other value
                        ' leaves strsql2 as Nothing.
                        Select Case FILTRKONTROL.LPUAU
                            Case 1
                                strsql2 = "C_OGRN='" & FILTRKONTROL.FiltrLPUAU & " '"
                                TextBox1.Text = FILTRKONTROL.ComboBox1.Text
                                TextBox1.Visible = True
                            Case 2
                                strsql2 = "A_COD='" & FILTRKONTROL.FiltrLPUAU & " '"
                                TextBox1.Text = FILTRKONTROL.ComboBox2.Text
                                TextBox1.Visible = True
                        End Select
                    Else : strsql2 = Nothing
                    End If

                    ' ###################################################################################################

                    If strsql1 Is Nothing And strsql2 Is Nothing Then filtr = Nothing
                    ' These four tests cover every combination of the two clauses. For example,
                    ' checked 1 with filtr_tip 0, plus LPUAU 2 with code X, gives "STATUS='0' AND
                    ' A_COD='X '", and no clauses gives Nothing, which removes any filter.
                    If Not strsql1 Is Nothing And strsql2 Is Nothing Then filtr = strsql1
                    If strsql1 Is Nothing And Not strsql2 Is Nothing Then filtr = strsql2
                    If Not strsql1 Is Nothing And Not strsql2 Is Nothing Then filtr = strsql1 + " AND " + strsql2
                    '''''''''''''''
                    If FILTRKONTROL.checked = 1 Then
                        ' A filtr_tip outside 0 to 2 matches no case, so filtr_str keeps the
                        ' caption from the previous filter.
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
                    Label2.Text = filtr_str
                    '''''''''''''''

                    BindingSource5.Filter = filtr
                    ' The grid's BindingSource5 and view_DS3 get the same expression. view_DS3 is
                    ' set by the opener (Reestr) and renewed by the filter handler.
                    view_DS3.RowFilter = filtr
                    ' Posold was an index in the unfiltered order. It points at the same record
                    ' again only when the rebuilt filter produces the same row order as before.
                    BindingSource5.Position = Posold

                    '' по цвету строки
                    For X = 0 To DataGridView3.RowCount - 1 Step 1
                        ' The cell text is converted to a number for the Case tests: 0 gives pink,
                        ' 1 gives green and 2 gives yellow. Any other value leaves the cell's
                        ' existing color, so a recolor never clears a color from earlier.
                        Select Case DataGridView3.Rows(X).Cells(13).Value.ToString
                            Case 0
                                DataGridView3.Rows(X).Cells(0).Style.BackColor = Color.LightPink
                            Case 1
                                DataGridView3.Rows(X).Cells(0).Style.BackColor = Color.LightGreen
                            Case 2
                                DataGridView3.Rows(X).Cells(0).Style.BackColor = Color.Yellow

                        End Select

                    Next

                End If


                ' This is the same rebuild as the OK branch, so closing the detail dialog with
                ' Cancel also returns the grid to the register view.
                If ddr = Windows.Forms.DialogResult.Cancel Then
                    If FILTRKONTROL.checked = 1 Then
                        Dim filtr_s1 As Integer
                        filtr_s1 = FILTRKONTROL.filtr_tip
                        strsql1 = "STATUS='" & filtr_s1 & "'"

                    Else
                        strsql1 = Nothing
                    End If
                    ' ###################################################################################################
                    If FILTRKONTROL.checkedLPUAU = 1 Then
                        FiltrLPU = FILTRKONTROL.FiltrLPUAU


                        Select Case FILTRKONTROL.LPUAU
                            Case 1
                                strsql2 = "C_OGRN='" & FILTRKONTROL.FiltrLPUAU & " '"
                                TextBox1.Text = FILTRKONTROL.ComboBox1.Text
                                TextBox1.Visible = True
                            Case 2
                                strsql2 = "A_COD='" & FILTRKONTROL.FiltrLPUAU & " '"
                                TextBox1.Text = FILTRKONTROL.ComboBox2.Text
                                TextBox1.Visible = True
                        End Select
                    Else : strsql2 = Nothing
                    End If

                    ' ###################################################################################################

                    If strsql1 Is Nothing And strsql2 Is Nothing Then filtr = Nothing
                    If Not strsql1 Is Nothing And strsql2 Is Nothing Then filtr = strsql1
                    If strsql1 Is Nothing And Not strsql2 Is Nothing Then filtr = strsql2
                    If Not strsql1 Is Nothing And Not strsql2 Is Nothing Then filtr = strsql1 + " AND " + strsql2
                    '''''''''''''''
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
                    Label2.Text = filtr_str
                    '''''''''''''''

                    BindingSource5.Filter = filtr
                    view_DS3.RowFilter = filtr
                    BindingSource5.Position = Posold


                    '' по цвету строки
                    For X = 0 To DataGridView3.RowCount - 1 Step 1
                        Select Case DataGridView3.Rows(X).Cells(13).Value.ToString
                            Case 0
                                DataGridView3.Rows(X).Cells(0).Style.BackColor = Color.LightPink
                            Case 1
                                DataGridView3.Rows(X).Cells(0).Style.BackColor = Color.LightGreen
                            Case 2
                                DataGridView3.Rows(X).Cells(0).Style.BackColor = Color.Yellow

                        End Select

                    Next

                End If


            Else : MsgBox("Вы выбрали больше одной строки !", vbExclamation, "Контроль") : Exit Sub
            End If
        End If
        ' Reached when RowCount is 0, because the block above only handles positive counts.
        If RowCount = 0 Then
            MsgBox("Вы не выбрали ни одной строки !", vbExclamation, "Контроль") : Exit Sub
        End If
    End Sub
    ' **************************************************************
    ' ****************** ФИЛЬТРЫ  **********************************
    ' **************************************************************
    Private Sub ФильтрToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ФильтрToolStripMenuItem1.Click
        ' The handler rebuilds both combo box lists of FILTRKONTROL and replaces view_DS3, then
        ' shows the dialog. OK and Abort apply the chosen filter, and Cancel leaves the grid as it
        ' was.
        Dim ddr As DialogResult
        Dim strsql1, strsql2 As String
        Dim LPU, LPU_s, LPU_S1, LPU_S2, sn_pol, sn_pol_s As String
        Dim i, lpu_count, j, MO_O_count As Integer
        Dim pst, pss As Integer
        Dim LPU_O, FIL_O, FIO, FIO_S, NAPR_O, NAPR_L, NAPR_AD, NAPR_AS, NAPR_P As String
        Dim FIO_L, FIO_O, FIO_AD, FIO_AS, FIO_P As String
        Dim TECHNOL_O, TECHNOL_L, TECHNOL_AD, TECHNOL_AS, TECHNOL_P As Integer
        Dim FiltrLPU As String

        Dim FIO_O_Q, NAMES_O_Q, NAMEF_O_Q, MMM As String
        Dim TLPU_count, MO_DS_COUNT, TAPT_COUNT As Integer
        
        Dim PosApt, MO_O, MO_O_N As String
        Dim k, k2, k3, k4, k5 As Integer
        Dim prim, prim2, prim3 As Integer

        ' With an empty register there is nothing to filter, so the dialog is never shown.
        If DataSet3.Tables(0).Rows.Count = 0 Then
            MsgBox("Отсутствуют рецепты, прошедшие контроль!", vbExclamation, "Контроль") : Exit Sub
        End If

        ''''''''''''''''''''

        view_DS3 = New DataView(DataSet3.DataTable1)

        ' Sorting by C_OGRN groups equal codes together. The run-based de-duplication below needs
        ' equal codes to be next to each other.
        BindingSource1.DataSource = APT_RP
        BindingSource1.DataMember = "APT_RP_L"
        BindingSource1.Sort = "C_OGRN"

        ' The seed "0" makes the first row always add an entry, unless its code is itself "0".
        LPU_s = "0"
        lpu_count = DataGridView1.Rows.Count
        lpu_count = Dopusk.TLPU.TLPU.Rows.Count

        DataSet1.Clear()

        For j = 0 To DataGridView1.Rows.Count - 1 Step 1
            LPU_S1 = Trim(DataGridView1.Rows(j).Cells(8).Value.ToString)
            
            ' Each row is compared only with the previous row, so a code gets one entry per run.
            ' For example, the codes A, A, B, A give the entries A, B, A.
            If LPU_S1 <> LPU_s Then
                MMM = ""
                For k = 0 To Dopusk.TLPU.TLPU.Rows.Count - 1 Step 1

                    ' If no TLPU row matches, MMM stays empty, and an empty name is stored for
                    ' this code.
                    If Trim(Dopusk.TLPU.TLPU.Rows(k).Item("C_OGRN")) = Trim(LPU_S1) Then
                        MMM = Dopusk.TLPU.TLPU.Rows(k).Item("M_NAMES")
                    End If

                Next

                ' Each entry pairs a code with the last TLPU name found for it. ComboBox1 shows
                ' the name and returns the code as its value.
                Dim newRow3 As DataRow = DataSet1.Tables(0).NewRow()
                newRow3("C_OGRN") = LPU_S1
                newRow3("M_NAMES") = MMM
                DataSet1.Tables(0).Rows.Add(newRow3)

            End If
            LPU_s = LPU_S1
        Next


        FILTRKONTROL.ComboBox1.DataSource = DataSet1.Tables(0)
        FILTRKONTROL.ComboBox1.DisplayMember = "M_Names"
        FILTRKONTROL.ComboBox1.ValueMember = "C_OGRN"


        ' The second list is built the same way for A_COD. Codes come from DataGridView2 and are
        ' matched against APTEKA.TAPT instead of TLPU.
        BindingSource2.DataSource = APT_RP
        BindingSource2.DataMember = "APT_RP_L"
        BindingSource2.Sort = "A_COD"
        LPU_s = "0"

        MO_O_count = DataGridView2.Rows.Count
        TAPT_COUNT = APTEKA.TAPT.Rows.Count
        DataSet2.Clear()

        For j = 0 To MO_O_count - 1 Step 1
            ' The text is trimmed first and then cut to 13 characters, so each value needs at
            ' least 13 characters after trimming. For example, "  1234567890123-X" becomes
            ' "1234567890123".
            LPU_S2 = Trim(DataGridView2.Rows(j).Cells(16).Value.ToString).Substring(0, 13)

            If LPU_S2 <> LPU_s Then
                NAMEF_O_Q = ""
                For k4 = 0 To TAPT_COUNT - 1 Step 1
                    If Trim(APTEKA.TAPT.Rows(k4).Item("FO_OGRN")) = Trim(LPU_S2) Then
                        ' Like MMM above, NAMEF_O_Q stays empty when FO_OGRN has no match.
                        NAMEF_O_Q = APTEKA.TAPT.Rows(k4).Item("FO_NAMES")

                    End If
                Next

                Dim newRow4 As DataRow = DataSet2.Tables(0).NewRow()
                newRow4("FO_OGRN") = LPU_S2
                newRow4("FO_NAMES") = NAMEF_O_Q
                DataSet2.Tables(0).Rows.Add(newRow4)

            End If
            LPU_s = LPU_S2
        Next

        ' ComboBox2 shows the pharmacy name and returns the 13-character FO_OGRN code as its
        ' value.
        FILTRKONTROL.ComboBox2.DataSource = DataSet2.Tables(0)
        FILTRKONTROL.ComboBox2.DisplayMember = "FO_Names"
        FILTRKONTROL.ComboBox2.ValueMember = "FO_OGRN"


        ''''''''''''''''''''
        ddr = FILTRKONTROL.ShowDialog()

        ' ***************************************************************************************************
        If ddr = Windows.Forms.DialogResult.OK Then

            ' OK applies the filter and shows TextBox1 when a code clause is chosen. Unlike the
            ' detail handler, it does not restore any grid position.
            If FILTRKONTROL.checked = 1 Then
                Dim filtr_s1 As Integer
                filtr_s1 = FILTRKONTROL.filtr_tip
                strsql1 = "STATUS='" & filtr_s1 & "'"
            Else
                strsql1 = Nothing
            End If
            ' ###################################################################################################
            If FILTRKONTROL.checkedLPUAU = 1 Then
                FiltrLPU = FILTRKONTROL.FiltrLPUAU

                Select Case FILTRKONTROL.LPUAU
                    Case 1
                        strsql2 = "C_OGRN='" & FILTRKONTROL.FiltrLPUAU & " '"
                        TextBox1.Text = FILTRKONTROL.ComboBox1.Text
                        TextBox1.Visible = True
                    Case 2
                        strsql2 = "A_COD='" & FILTRKONTROL.FiltrLPUAU & " '"
                        TextBox1.Text = FILTRKONTROL.ComboBox2.Text
                        TextBox1.Visible = True
                End Select
            Else : strsql2 = Nothing
            End If

            ' ###################################################################################################

            If strsql1 Is Nothing And strsql2 Is Nothing Then filtr = Nothing
            If Not strsql1 Is Nothing And strsql2 Is Nothing Then filtr = strsql1
            If strsql1 Is Nothing And Not strsql2 Is Nothing Then filtr = strsql2
            If Not strsql1 Is Nothing And Not strsql2 Is Nothing Then filtr = strsql1 + " AND " + strsql2
            '''''''''''''''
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
            Label2.Text = filtr_str
            '''''''''''''''
            BindingSource5.Filter = filtr
            ' The same expression goes to both objects so that view_DS3 stays in step with the
            ' grid.
            view_DS3.RowFilter = filtr

            ' по цвету строки

            For i = 0 To DataGridView3.RowCount - 1 Step 1
                Select Case DataGridView3.Rows(i).Cells(13).Value.ToString
                    Case 0
                        DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.LightPink
                    Case 1
                        DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.LightGreen
                    Case 2
                        DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.Yellow

                End Select

            Next

        End If
        ' ***************************************************************************************************

        If ddr = Windows.Forms.DialogResult.Abort Then
            ' Abort builds the same filter as OK, including the code clause, but keeps TextBox1
            ' hidden in every case.
            If FILTRKONTROL.checked = 1 Then
                Dim filtr_s1 As Integer
                filtr_s1 = FILTRKONTROL.filtr_tip
                strsql1 = "STATUS='" & filtr_s1 & "'"
            Else
                strsql1 = Nothing
            End If
            ' ###################################################################################################
            If FILTRKONTROL.checkedLPUAU = 1 Then
                FiltrLPU = FILTRKONTROL.FiltrLPUAU

                Select Case FILTRKONTROL.LPUAU
                    Case 1
                        strsql2 = "C_OGRN='" & FILTRKONTROL.FiltrLPUAU & " '"
                        TextBox1.Text = FILTRKONTROL.ComboBox1.Text
                        TextBox1.Visible = False
                    Case 2
                        strsql2 = "A_COD='" & FILTRKONTROL.FiltrLPUAU & " '"
                        TextBox1.Text = FILTRKONTROL.ComboBox2.Text
                        TextBox1.Visible = False
                End Select
            Else : strsql2 = Nothing
                ' With no code clause active, TextBox1 is hidden here. In the OK branch it is left
                ' as it was.
                TextBox1.Visible = False
            End If

            ' ###################################################################################################

            If strsql1 Is Nothing And strsql2 Is Nothing Then filtr = Nothing
            If Not strsql1 Is Nothing And strsql2 Is Nothing Then filtr = strsql1
            If strsql1 Is Nothing And Not strsql2 Is Nothing Then filtr = strsql2
            If Not strsql1 Is Nothing And Not strsql2 Is Nothing Then filtr = strsql1 + " AND " + strsql2

            ''''''''''''''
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
            Label2.Text = filtr_str
            '''''''''''''''

            BindingSource5.Filter = filtr
            view_DS3.RowFilter = filtr


            '' по цвету строки
            For i = 0 To DataGridView3.RowCount - 1 Step 1
                Select Case DataGridView3.Rows(i).Cells(13).Value.ToString
                    Case 0
                        DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.LightPink
                    Case 1
                        DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.LightGreen
                    Case 2
                        DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.Yellow

                End Select

            Next

        End If

        ' Cancel leaves the filter, caption and colors unchanged. The combo box lists and the new
        ' view_DS3 built before the dialog are kept, though.
        If ddr = Windows.Forms.DialogResult.Cancel Then Exit Sub

    End Sub
    ' ****************** ПОИСК  ************************************

    Private Sub ПоискToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПоискToolStripMenuItem.Click
        ' Searches BindingSource5 for the text held in Find.str_find, in whichever column the grid
        ' is sorted by. On success it selects the found row; otherwise a message names the
        ' problem.
        Dim namex As String
        Dim FIND_TYPE As String
        Dim ddr As DialogResult

        ' A new Find dialog is created for each search.
        Dim XFind As New Find()

        ' The dialog is shown before the empty-register check. On an empty register, the message
        ' appears only after the user closes the dialog.
        ddr = XFind.ShowDialog()

        If DataSet3.Tables(0).Rows.Count = 0 Then
            MsgBox("Отсутствуют рецепты, прошедшие контроль!", vbExclamation, "Контроль") : Exit Sub
        End If

        If ddr = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim mName As Integer
        Dim curCol As Integer

        If ddr = Windows.Forms.DialogResult.OK Then
            ' The search column comes from the grid's sort state, so searching requires the user
            ' to sort by a column first.
            If DataGridView3.SortedColumn Is Nothing Then
                MsgBox("Отсортируйте таблицу по колонке, в которой нужно искать !", MsgBoxStyle.Exclamation, "Поиск")
                Exit Sub
            End If
            ' Any runtime error from here on jumps to label 10 and is reported as a wrong data
            ' type.
            On Error GoTo 10

            curCol = DataGridView3.SortedColumn.Index
            ' BindingSource.Find needs the bound field name, so the column's DataPropertyName is
            ' used instead of its header text.
            namex = DataGridView3.Columns(curCol).DataPropertyName
            ' The result is the index of the first item whose field matches, or -1 when none does.
            ' A value that cannot be compared with the field's type raises an error, which goes to
            ' label 10.
            mName = BindingSource5.Find(namex, Find.str_find)

            If mName = -1 Then GoTo 11

            BindingSource5.Position = mName
            ' The grid row is selected by the same index as the binding position, on the
            ' assumption that the two orders agree.
            DataGridView3.Rows(mName).Selected = True
            GoTo 12
        End If

10:     Select Case namex
            ' Only these three columns get a readable name.
            Case "DATE_OTP"
                ' Any other column leaves FIND_TYPE as Nothing, so the message then ends without a
                ' column name.
                FIND_TYPE = "Дата отпуска"
            Case "KO_ALL"
                FIND_TYPE = "Количество (уп.)"
            Case "SL_ALL"
                FIND_TYPE = "Сумма (руб.)"
        End Select
        ' After the message, control jumps past the not-found message to the end of the method.
        MsgBox("Не верный тип данных для поиска по колонке - " & FIND_TYPE & " !", vbCritical, "Поиск")
        GoTo 12

11:     MsgBox("Заданный параметр не найден !", vbExclamation + vbOKOnly, "Поиск")

12:
    End Sub

    ''' <summary>
    ''' Closes the form. Nothing is saved first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


End Class
