''' <summary>
''' Loads a register of persons and its lookup tables from web services, then lets the user narrow
''' the grid by region, MO or LPU. On load, every service proxy gets the default credentials and a
''' URL under Dopusk.URL. The shared datasets are then refilled, and Dopusk.KAT decides how much of
''' the MO/LPU tree is built. Selecting a tree node, or confirming the Filtr_LECHENIE dialog, writes
''' a BindingSource1.Filter. That filter joins the tree part held in w_filtr_form2 with
''' Filtr_LECHENIE.w_filtr using " and ". Other menu items search the sorted column, reload the
''' data, or pass the selected row's first cell in idp before Plan opens.
''' </summary>
Public Class LECHENIE
    ''' <summary>
    ''' Unlike the other datasets, this one is an instance field, so each new form starts with its
    ''' own copy, while the shared sets below persist between openings.
    ''' </summary>
    Public RF As New REGISTR.localhost8.RF1
    Public Shared WebServiceDOC As New REGISTR.localhost.DOC
    Public Shared WebServiceDOPUSK As New REGISTR.localhost1.DOPUSK
    Public Shared WebServiceFEDREG As New REGISTR.localhost2.FEDREG
    Public Shared WebServiceTLPU As New REGISTR.localhost3.LPU
    Public Shared WebServiceMKB As New REGISTR.localhost4.MKB
    Public Shared WebServiceMO As New REGISTR.localhost5.MO
    Public Shared WebServiceNOZOLOG As New REGISTR.localhost6.NOZOLOG
    Public Shared WebServiceDOPPERSONA As New REGISTR.localhost17.DOP_PERSONA
    Public Shared WebServiceRF As New REGISTR.localhost8.RF
    Public Shared WebServiceSLUGBA As New REGISTR.localhost9.SLUGBA
    Public Shared WebServiceSMO As New REGISTR.localhost10.SMO
    Public Shared WebServiceSTATUS As New REGISTR.localhost11.STATUS
    Public Shared WebServiceTVR As New REGISTR.localhost12.TVR
    Public Shared DOP_Persona As New REGISTR.localhost17.REG_PERSONA_VKL1
    Public Shared MO As New REGISTR.localhost5.MO1
    Public Shared NOZOLOG As New REGISTR.localhost6.NOZOLOG1
    Public Shared TLPU As New REGISTR.localhost3.TLPU1
    Public Shared LPU_Name As String
    Public Shared MO_Name_fakt As String
    Public Shared MONAME As New REGISTR.localhost5.MO_VIAKODMO1
    Public Shared SMO As New REGISTR.localhost10.SMO1
    Public Shared STATUS As New REGISTR.localhost11.STATUS1
    Public Shared DOC As New REGISTR.localhost.DOC1
    Public Shared TVR_VIA_LPU As New REGISTR.localhost12.TVR_VIAMCOD1
    Public Shared MKB_VIA_NOZOLOG As New REGISTR.localhost4.MKB_VIANOZOLOG1
    Public Shared MKB_kodmkb As New REGISTR.localhost4.MKB_VIAKODMKB1
    ''' <summary>
    ''' w_filtr_form2 holds only the tree-driven part of the grid filter, such as MO ='5' or MO ='5'
    ''' and , with the trailing " and " present when a dialog filter is to follow it. znachmo is the
    ''' MO code of the MO node chosen last.
    ''' </summary>
    Public kod_nozolog As String
    Public w_filtr_form2 As String
    Public znachmo As String
    Public Event CellFormatting As DataGridViewCellFormattingEventHandler
    Private Sub PERSONA_MZSR_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs however the form closes, including through Button2, so the menu item on Form1 comes
        ' back on.
        Form1.РегистрToolStripMenuItem.Enabled = True
    End Sub
    Private Sub PERSONA_MZSR_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim i, j, z1, z2, z As Integer

        Me.Cursor = Cursors.WaitCursor
        Label27.Text = ""
        Label1.Text = ""
        Label28.Text = ""

        ' The proxies are shared, so the URL and credentials set here also apply to later calls
        ' from Button1 and any other user of these fields. Each must be set before the first call
        ' in the Try block below.
        WebServiceMO.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceMO.Url = Dopusk.URL + "MO.asmx"

        WebServiceSMO.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceSMO.Url = Dopusk.URL + "SMO.asmx"

        WebServiceRF.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceRF.Url = Dopusk.URL + "RF.asmx"

        WebServiceNOZOLOG.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceNOZOLOG.Url = Dopusk.URL + "NOZOLOG.asmx"

        WebServiceTLPU.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceTLPU.Url = Dopusk.URL + "LPU.asmx"

        WebServiceDOC.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceDOC.Url = Dopusk.URL + "DOC.asmx"

        WebServiceFEDREG.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceFEDREG.Url = Dopusk.URL + "FEDREG.asmx"

        WebServiceDOPPERSONA.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceDOPPERSONA.Url = Dopusk.URL + "DOP_PERSONA.asmx"

        WebServiceMKB.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceMKB.Url = Dopusk.URL + "MKB.asmx"

        WebServiceTVR.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceTVR.Url = Dopusk.URL + "TVR.asmx"

        WebServiceSTATUS.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceSTATUS.Url = Dopusk.URL + "STATUS.asmx"
        Try
            ' Each shared set is cleared before Merge so that rows from an earlier opening of the
            ' form do not linger in it alongside the new ones.
            MO.Clear()
            MO.Merge(WebServiceMO.CallMO())

            SMO.Clear()
            SMO.Merge(WebServiceSMO.CallSMO())

            NOZOLOG.Clear()
            NOZOLOG.Merge(WebServiceNOZOLOG.CallNOZOLOG())
            RF.Clear()
            RF.Merge(WebServiceRF.CallRF())
            TLPU.Clear()
            TLPU.Merge(WebServiceTLPU.TLPU())
            STATUS.Clear()
            STATUS.Merge(WebServiceSTATUS.CallSTATUS())
            DOC.Clear()
            DOC.Merge(WebServiceDOC.CallDOC())
            ' All five categories load the same Reg_Persona table into the grid. Only category 3
            ' also loads the names of its own LPU (by Dopusk.MCOD) and its MO (by Dopusk.MO). It
            ' reads row 0 of each, so an empty reply raises an exception here, and the catch block
            ' handles it.
            Select Case (Dopusk.KAT)
                Case 0 ' Мин ЗдРФ
                    DOP_Persona.Clear()
                    DOP_Persona.Merge(WebServiceDOPPERSONA.REG_PERSONA_VKL())
                    Me.BindingSource1.DataSource = DOP_Persona
                    Me.BindingSource1.DataMember = "Reg_Persona"
                Case 1 ' ТФОМС по оказанным ВИДам МП
                    DOP_Persona.Clear()
                    DOP_Persona.Merge(WebServiceDOPPERSONA.REG_PERSONA_VKL())
                    Me.BindingSource1.DataSource = DOP_Persona
                    Me.BindingSource1.DataMember = "Reg_Persona"
                Case 2 ' ЛПУ
                    DOP_Persona.Clear()
                    DOP_Persona.Merge(WebServiceDOPPERSONA.REG_PERSONA_VKL())
                    Me.BindingSource1.DataSource = DOP_Persona
                    Me.BindingSource1.DataMember = "Reg_Persona"

                Case 3 ' Страховая компания (Страховщик)
                    DOP_Persona.Clear()
                    DOP_Persona.Merge(WebServiceDOPPERSONA.REG_PERSONA_VKL())
                    Me.BindingSource1.DataSource = DOP_Persona
                    Me.BindingSource1.DataMember = "Reg_Persona"
                    TVR_VIA_LPU.Clear()
                    TVR_VIA_LPU.Merge(WebServiceTVR.CallTVR(Dopusk.MCOD))
                    LPU_Name = TVR_VIA_LPU.TLPU(0).M_NAMES

                    MONAME.Clear()
                    MONAME.Merge(WebServiceMO.MO_VIAKODMO(Dopusk.MO))
                    MO_Name_fakt = MONAME.MO(0).NAIM

                Case 4 ' ТФОМС
                    DOP_Persona.Clear()
                    DOP_Persona.Merge(WebServiceDOPPERSONA.REG_PERSONA_VKL())
                    Me.BindingSource1.DataSource = DOP_Persona
                    Me.BindingSource1.DataMember = "Reg_Persona"

            End Select
        Catch ex As Exception
            ' After the message, control jumps to label 2. That path skips the whole tree build
            ' and falls through label 1 to restore the cursor.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Регистр")
            GoTo 2
        End Try
        Dim KodMO As String
        ' The region name from row 0 of RF becomes the first top-level node. AfterSelect and the
        ' filter menu compare node text with this name to recognise the whole-region selection,
        ' which clears the tree part of the filter.
        KodMO = (RF.RF(0).NAIMRF)
        TreeView1.Nodes.Add(KodMO)
        ' Changing SelectedNode fires AfterSelect, so from here on each selection change in this
        ' method also reapplies the grid filter.
        TreeView1.SelectedNode = TreeView1.Nodes(0)
        i = MO.MO.Rows.Count
        j = TLPU.TLPU.Rows.Count
        Dim nazv_MO As String
        Dim nazv_TLPU As String
        Dim toch_CODMO As Integer
        Dim toch_CODLPU As Integer
        Select Case (Dopusk.KAT)
            Case 0 ' Мин ЗдРФ
                ' Every MO becomes a top-level node, sibling to the region node and not its child,
                ' so MO row z1 sits at node index z1 + 1. Each LPU whose MO field equals that MO's
                ' code is added under it. Example: MO row 0 becomes node 1 and receives all LPUs
                ' with its code. The inner loop scans every LPU once per MO.
                For z1 = 0 To i - 1
                    nazv_MO = (MO.MO(z1).NAIM)
                    toch_CODMO = MO.MO(z1).MO
                    TreeView1.Nodes.Add(nazv_MO)
                    For z2 = 0 To j - 1
                        nazv_TLPU = TLPU.TLPU(z2).M_NAMES
                        toch_CODLPU = TLPU.TLPU(z2).MO

                        If (toch_CODLPU = toch_CODMO) Then
                            TreeView1.SelectedNode = TreeView1.Nodes(z1 + 1)
                            TreeView1.SelectedNode.Nodes.Add(nazv_TLPU)
                        End If

                    Next
                Next
                ' Selection returns to the region node, so after load the grid shows the
                ' unfiltered register plus any dialog filter.
                TreeView1.SelectedNode = TreeView1.Nodes(0)

            Case 1 'ТФОМС по оказанным ВИДам МП
                For z1 = 0 To i - 1
                    nazv_MO = (MO.MO(z1).NAIM)
                    toch_CODMO = MO.MO(z1).MO
                    TreeView1.Nodes.Add(nazv_MO)
                    For z2 = 0 To j - 1
                        nazv_TLPU = TLPU.TLPU(z2).M_NAMES
                        toch_CODLPU = TLPU.TLPU(z2).MO

                        If (toch_CODLPU = toch_CODMO) Then
                            TreeView1.SelectedNode = TreeView1.Nodes(z1 + 1)
                            TreeView1.SelectedNode.Nodes.Add(nazv_TLPU)
                        End If

                    Next
                Next
                TreeView1.SelectedNode = TreeView1.Nodes(0)


            Case 2 ' ЛПУ
                ' Only the MO whose code equals Dopusk.MO is added, as node 1. Its code stays in
                ' toch_CODMO after Exit For and is used to pick its LPUs. Adding children to
                ' Nodes(1) relies on that MO having been found.
                For z1 = 0 To i - 1
                    toch_CODMO = MO.MO(z1).MO
                    If (toch_CODMO = Dopusk.MO) Then
                        nazv_MO = (MO.MO(z1).NAIM)
                        TreeView1.Nodes.Add(nazv_MO)
                        Exit For
                    End If

                Next
                z = 10

                For z2 = 0 To j - 1
                    nazv_TLPU = TLPU.TLPU(z2).M_NAMES
                    toch_CODLPU = TLPU.TLPU(z2).MO
                    ' After this loop the selection is left on the MO node whenever at least one
                    ' LPU matched. AfterSelect has therefore already filtered the grid to that MO.
                    If (toch_CODLPU = toch_CODMO) Then
                        TreeView1.SelectedNode = TreeView1.Nodes(1)
                        TreeView1.SelectedNode.Nodes.Add(nazv_TLPU)
                    End If

                Next

            Case 3 ' Страховая компания (Страховщик)
                ' As in category 2, only the user's own MO is shown. Here, however, the only LPU
                ' placed under it is the one whose MCOD equals Dopusk.MCOD, not every LPU of the
                ' MO.
                For z1 = 0 To i - 1
                    toch_CODMO = MO.MO(z1).MO
                    If (toch_CODMO = Dopusk.MO) Then
                        nazv_MO = (MO.MO(z1).NAIM)
                        TreeView1.Nodes.Add(nazv_MO)
                        Exit For
                    End If

                Next
                z = 20
                For z2 = 0 To j - 1
                    ' toch_CODLPU is an Integer, so the MCOD value is converted for the comparison
                    ' with Dopusk.MCOD.
                    toch_CODLPU = TLPU.TLPU(z2).MCOD
                    If (toch_CODLPU = Dopusk.MCOD) Then
                        nazv_TLPU = TLPU.TLPU(z2).M_NAMES
                        TreeView1.SelectedNode = TreeView1.Nodes(1)
                        TreeView1.SelectedNode.Nodes.Add(nazv_TLPU)
                    End If
                Next

            Case 4 ' ТФОМС
                ' Same single-MO tree as category 2: the matching MO becomes node 1, and all LPUs
                ' carrying its code go beneath it.
                For z1 = 0 To i - 1
                    toch_CODMO = MO.MO(z1).MO
                    If (toch_CODMO = Dopusk.MO) Then
                        nazv_MO = (MO.MO(z1).NAIM)
                        TreeView1.Nodes.Add(nazv_MO)
                        Exit For
                    End If

                Next
                z = 110

                For z2 = 0 To j - 1
                    nazv_TLPU = TLPU.TLPU(z2).M_NAMES
                    toch_CODLPU = TLPU.TLPU(z2).MO
                    If (toch_CODLPU = toch_CODMO) Then
                        TreeView1.SelectedNode = TreeView1.Nodes(1)
                        TreeView1.SelectedNode.Nodes.Add(nazv_TLPU)
                    End If

                Next

        End Select
        ' Only categories 2 to 4 expand the tree. Categories 0 and 1, which list every MO, stay
        ' collapsed.
        Select Case (Dopusk.KAT)
            Case 1
                z = 30
                Exit Select
            Case 2
                TreeView1.ExpandAll()
                Exit Select
            Case 3
                TreeView1.ExpandAll()
                Exit Select
            Case 4
                TreeView1.ExpandAll()
                Exit Select
        End Select

        ' Focus goes to the grid, so keyboard input reaches the rows rather than the tree.
        Me.DataGridView1.Select()

        Label1.Text = ""
        Label28.Text = ""
        ' Normal completion skips label 2 and goes straight to label 1. The error path reaches
        ' label 1 by falling through label 2.
        GoTo 1
2:
        z = 2

1:
        z = 1

        Me.Cursor = Cursors.Default
    End Sub
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' The tree never nests deeper than two levels. Level 0 holds the region node and the MO
        ' nodes side by side, and level 1 holds the LPU nodes. Node text is matched by name
        ' against the lookup tables.
        Dim j, i, y As Integer
        Dim Klevel, nazv_TLPU As String
        i = MO.MO.Rows.Count
        y = TLPU.TLPU.Rows.Count
        Dim v_MCOD As String
        Dim nazvanie_tree As Object
        ' Node text and table values are both trimmed before comparison, so padding in the service
        ' data does not stop a match.
        nazvanie_tree = Trim(TreeView1.SelectedNode.Text.ToString())

        Label27.Text = nazvanie_tree
        Klevel = TreeView1.SelectedNode.Level

        Select Case (Klevel)

            Case 0

                ' On the region node, the tree part of the filter is cleared and only the dialog
                ' filter, if any, is applied.
                If (nazvanie_tree = Trim(RF.RF.Rows(0).Item("NAIMRF").ToString())) Then
                    w_filtr_form2 = ""
                    Me.BindingSource1.Filter = (w_filtr_form2 + Filtr_LECHENIE.w_filtr)

                Else

                    ' The loop does not stop at the first match. If two MO rows carried the same
                    ' name, the code from the last one would win.
                    For j = 0 To i - 1
                        If (nazvanie_tree = Trim(MO.MO.Rows(j).Item("NAIM").ToString())) Then
                            znachmo = Trim(MO.MO.Rows(j).Item("MO").ToString())

                            ' In Visual Basic, comparing a String with Nothing by = is also true
                            ' for an empty string, so both count as no dialog filter. Example: MO
                            ' code 5 with dialog filter F gives the filter MO ='5' and F.
                            If (Filtr_LECHENIE.w_filtr = Nothing) Then
                                w_filtr_form2 = "MO ='" & znachmo & "'"
                                Me.BindingSource1.Filter = (w_filtr_form2)
                            Else
                                w_filtr_form2 = "MO ='" & znachmo & "' and "
                                Me.BindingSource1.Filter = (w_filtr_form2 + Filtr_LECHENIE.w_filtr)
                            End If
                        End If
                    Next

                End If

            Case 1

                ' LPU nodes filter on MCOD in the same way, with the code taken from the LPU row
                ' whose trimmed name equals the node text.
                For j = 0 To y - 1
                    nazv_TLPU = Trim(TLPU.TLPU.Rows(j).Item("M_NAMES").ToString())
                    If (nazvanie_tree = nazv_TLPU) Then
                        v_MCOD = Trim(TLPU.TLPU.Rows(j).Item("MCOD").ToString())
                        If (Filtr_LECHENIE.w_filtr = Nothing) Then
                            w_filtr_form2 = "MCOD ='" & v_MCOD & "'"
                            Me.BindingSource1.Filter = (w_filtr_form2)
                        Else
                            w_filtr_form2 = "MCOD ='" & v_MCOD & "' and "
                            Me.BindingSource1.Filter = (w_filtr_form2 + Filtr_LECHENIE.w_filtr)
                        End If
                    End If
                Next
        End Select
    End Sub
    Private Sub ПоискToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ПоискToolStripMenuItem.Click
        Dim indexColumn, findIndex As Integer
        Dim Col_Namez, Col_Nameru As String
        Dim result As New System.Windows.Forms.DialogResult
        Dim ofn As Find
        ofn = New Find
        ' Find is shown modally. Its shared str_find is read afterwards as the search value.
        result = ofn.ShowDialog()
        If result = System.Windows.Forms.DialogResult.OK Then
            ' The search column is taken from the grid's sort column, so the user must sort by the
            ' column to search before searching.
            If Me.DataGridView1.SortedColumn Is Nothing Then
                MsgBox("Отсортируйте таблицу по колонке, в которой нужно искать !", MsgBoxStyle.Exclamation, "Поиск")
                Exit Sub
            End If
            On Error GoTo 10
            ' On Error covers every failure from here on, such as a search value that cannot be
            ' converted to the column's type. All of these go to label 10.
            indexColumn = Me.DataGridView1.SortedColumn.Index ' Возвращает индекс отсортированного столбца
            Col_Namez = Me.DataGridView1.Columns(indexColumn).DataPropertyName
            ' The returned position is used directly as a grid row index. This relies on the grid
            ' displaying BindingSource1's rows in the same order.
            findIndex = Me.BindingSource1.Find(Col_Namez, Find.str_find)
            If findIndex <> -1 Then
                Me.BindingSource1.Position = findIndex
                Me.DataGridView1.Rows(findIndex).Selected = True
            Else
                GoTo 11
            End If
        Else
            GoTo 12
        End If
        Exit Sub
10:     Select Case (Col_Namez)
            Case "ID"
                Col_Nameru = "ID"
            Case "N_MZSR"
                Col_Nameru = "№ MЗСР РФ"
            Case "KOD_MKB"
                Col_Nameru = "Код МКБ-10"
        End Select
        MsgBox("Не верный тип данных для поиска по колонке - " & Col_Nameru & " !", MsgBoxStyle.Critical, "Поиск")
        GoTo 12
11:     MsgBox("Заданный параметр не найден !", MsgBoxStyle.Exclamation, "Поиск")
12:
    End Sub

    Private Sub ФильтрToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ФильтрToolStripMenuItem.Click
        Dim q As New System.Windows.Forms.DialogResult
        Dim index As Integer
        Dim klevel As String
        Dim i, y As Integer
        i = MO.MO.Rows.Count
        y = TLPU.TLPU.Rows.Count
        ' OK means the dialog produced a filter to combine with the tree selection. Abort means
        ' the tree selection alone is reapplied, together with whatever w_filtr still holds.
        q = Filtr_LECHENIE.ShowDialog()
        If q = System.Windows.Forms.DialogResult.OK Then
            ' With no tree part yet, the dialog filter alone becomes the grid filter.
            If (w_filtr_form2 = Nothing) Then
                Me.BindingSource1.Filter = Filtr_LECHENIE.w_filtr
                Label1.Text = Filtr_LECHENIE.w_filtr_vis_1
                Label28.Text = Filtr_LECHENIE.w_filtr_vis_2
            Else
                If (Filtr_LECHENIE.w_filtr = Nothing) Then
                    i = MO.MO.Rows.Count
                    y = TLPU.TLPU.Rows.Count
                    Dim nazvanie_tree As Object
                    ' Unlike AfterSelect, these branches compare untrimmed node text.
                    nazvanie_tree = TreeView1.SelectedNode.Text.ToString()

                    Label27.Text = nazvanie_tree
                    klevel = TreeView1.SelectedNode.Level

                    ' A level-1 node takes the MCOD of the LPU whose name matches. Any other
                    ' level-0 node is treated as an MO and looked up by name.
                    If (klevel = 0 And nazvanie_tree = RF.RF(0).NAIMRF) Then
                        w_filtr_form2 = ""
                        Me.BindingSource1.Filter = (w_filtr_form2 + Filtr_LECHENIE.w_filtr)
                    ElseIf (klevel = 1) Then
                        For index = 0 To y - 1
                            If (nazvanie_tree = TLPU.TLPU(index).M_NAMES) Then
                                w_filtr_form2 = "MCOD ='" & TLPU.TLPU(index).MCOD & "'"
                            End If
                        Next
                    Else

                        For index = 0 To i - 1
                            If (nazvanie_tree = MO.MO(index).NAIM) Then
                                znachmo = (MO.MO(index).MO)
                            End If
                        Next

                        If (Filtr_LECHENIE.w_filtr = Nothing) Then
                            w_filtr_form2 = "MO ='" & znachmo & "'"
                            Me.BindingSource1.Filter = (w_filtr_form2)
                        Else
                            w_filtr_form2 = "MO ='" & znachmo & "' and "
                            Me.BindingSource1.Filter = (w_filtr_form2 + Filtr_LECHENIE.w_filtr)
                        End If
                    End If
                    ' Whatever the branches above assigned, this line leaves the grid filter equal
                    ' to w_filtr_form2 alone.
                    Me.BindingSource1.Filter = w_filtr_form2
                    Label1.Text = Filtr_LECHENIE.w_filtr_vis_1
                    Label28.Text = Filtr_LECHENIE.w_filtr_vis_2
                Else
                    ' Adds " and " only when the stored tree part does not already end with it.
                    ' Example: MCOD ='12' with dialog filter F becomes MCOD ='12' and F, and the
                    ' same result comes from MCOD ='12' and .
                    Me.BindingSource1.Filter = (If(w_filtr_form2.EndsWith(" and "), w_filtr_form2, w_filtr_form2 + " and ") + Filtr_LECHENIE.w_filtr)
                    Label1.Text = Filtr_LECHENIE.w_filtr_vis_1
                    Label28.Text = Filtr_LECHENIE.w_filtr_vis_2
                End If
            End If
        ElseIf q = System.Windows.Forms.DialogResult.Abort Then
            i = MO.MO.Rows.Count
            y = TLPU.TLPU.Rows.Count
            Dim nazvanie_tree As Object
            nazvanie_tree = TreeView1.SelectedNode.Text.ToString()

            Label27.Text = nazvanie_tree
            klevel = TreeView1.SelectedNode.Level

            ' In the Abort path the region node applies w_filtr unchanged, and an LPU node applies
            ' only its MCOD condition.
            If (klevel = 0 And nazvanie_tree = RF.RF(0).NAIMRF) Then
                w_filtr_form2 = ""
                Me.BindingSource1.Filter = (w_filtr_form2 + Filtr_LECHENIE.w_filtr)
            ElseIf (klevel = 1) Then
                For index = 0 To y - 1
                    If (nazvanie_tree = TLPU.TLPU(index).M_NAMES) Then
                        w_filtr_form2 = "MCOD ='" & TLPU.TLPU(index).MCOD & "'"
                    End If
                Next
                Me.BindingSource1.Filter = (w_filtr_form2)
            Else

                For index = 0 To i - 1
                    If (nazvanie_tree = MO.MO(index).NAIM) Then
                        znachmo = (MO.MO(index).MO)
                    End If
                Next

                If (Filtr_LECHENIE.w_filtr = Nothing) Then
                    w_filtr_form2 = "MO ='" & znachmo & "'"
                    Me.BindingSource1.Filter = (w_filtr_form2)
                Else
                    w_filtr_form2 = "MO ='" & znachmo & "' and "
                    Me.BindingSource1.Filter = (w_filtr_form2 + Filtr_LECHENIE.w_filtr)
                End If
            End If
            ' The two labels show the dialog's readable descriptions of its filter, whichever
            ' branch ran.
            Label1.Text = Filtr_LECHENIE.w_filtr_vis_1
            Label28.Text = Filtr_LECHENIE.w_filtr_vis_2

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Reloads the register and, for category 3, the LPU and MO names, using the proxies configured
    ''' in Load. A failure only shows a message. Tree, filter labels and BindingSource1.Filter are
    ''' left as they were.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            Select Case (Dopusk.KAT)
                Case 0 ' Мин ЗдРФ
                    DOP_Persona.Clear()
                    DOP_Persona.Merge(WebServiceDOPPERSONA.REG_PERSONA_VKL())
                    Me.BindingSource1.DataSource = DOP_Persona
                    Me.BindingSource1.DataMember = "Reg_Persona"
                Case 1 ' ТФОМС по оказанным ВИДам МП
                    DOP_Persona.Clear()
                    DOP_Persona.Merge(WebServiceDOPPERSONA.REG_PERSONA_VKL())
                    Me.BindingSource1.DataSource = DOP_Persona
                    Me.BindingSource1.DataMember = "Reg_Persona"
                Case 2 ' ЛПУ
                    DOP_Persona.Clear()
                    DOP_Persona.Merge(WebServiceDOPPERSONA.REG_PERSONA_VKL())
                    Me.BindingSource1.DataSource = DOP_Persona
                    Me.BindingSource1.DataMember = "Reg_Persona"

                Case 3 ' Страховая компания (Страховщик)
                    DOP_Persona.Clear()
                    DOP_Persona.Merge(WebServiceDOPPERSONA.REG_PERSONA_VKL())
                    Me.BindingSource1.DataSource = DOP_Persona
                    Me.BindingSource1.DataMember = "Reg_Persona"
                    TVR_VIA_LPU.Clear()
                    TVR_VIA_LPU.Merge(WebServiceTVR.CallTVR(Dopusk.MCOD))
                    LPU_Name = TVR_VIA_LPU.TLPU(0).M_NAMES

                    MONAME.Clear()
                    MONAME.Merge(WebServiceMO.MO_VIAKODMO(Dopusk.MO))
                    MO_Name_fakt = MONAME.MO(0).NAIM

                Case 4 ' ТФОМС
                    DOP_Persona.Clear()
                    DOP_Persona.Merge(WebServiceDOPPERSONA.REG_PERSONA_VKL())
                    Me.BindingSource1.DataSource = DOP_Persona
                    Me.BindingSource1.DataMember = "Reg_Persona"

            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Регистр")
        End Try
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Holds the first-cell value of the row chosen in the treatment-plan menu. It is set just
    ''' before Plan is shown.
    ''' </summary>
    Public Shared idp As Integer


    Private Sub ПланЛеченияToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ПланЛеченияToolStripMenuItem.Click
        Dim amount, i As Integer
        ' Counts only rows in the Selected state. Cells selected without their whole row do not
        ' count.
        amount = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)
        i = DataGridView1.Rows.Count
        If (amount > 1) Then
            MsgBox("Вы выбрали больше одной строки !", MsgBoxStyle.Exclamation, "Регистр")
        ElseIf (amount = 0) Then
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Регистр")
        ElseIf (amount = 1) Then
            ' With exactly one selected row, the scan stops at that row and converts its first
            ' cell to an Integer for idp.
            For ss As Integer = 0 To i - 1
                If Me.DataGridView1.Rows(ss).Selected = True Then
                    idp = Me.DataGridView1.Rows(ss).Cells(0).Value
                    Exit For

                End If
            Next
            Plan.ShowDialog()
        End If
    End Sub
End Class
