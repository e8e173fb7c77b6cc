' Shows a registry of person records in a grid, loaded from the DOP_PERSONA web service into the
' shared dataset DOP_Persona and bound through BindingSource1. Dopusk.KAT decides which rows are
' fetched (all, by Dopusk.MO or by Dopusk.MCOD) and which places appear in the TreeView. Selecting
' a tree node builds a place filter in w_filtr_form2, which is joined with the extra filter held
' by Filtr_MZSR. The combined filter is written both to BindingSource1.Filter and to
' view_persona.RowFilter, so reports print exactly the rows the grid shows. Load must configure
' the service proxies before any loader runs. Background workers fetch on a worker thread and hand
' rows back in RunWorkerCompleted, where zagruzka is closed to end the modal wait.
Imports System.IO

Public Class PERSONA_MZSR
    ''' <summary>
    ''' Set by BackgroundWorker3 from the first row returned for Dopusk.MCOD; Shared, so it can be
    ''' read without a reference to this form.
    ''' </summary>
    Public Shared LPU_Name As String
    ''' <summary>
    ''' Set by BackgroundWorker2 and BackgroundWorker3 from the first row of the MO lookup for
    ''' Dopusk.MO.
    ''' </summary>
    Public Shared MO_Name_fakt As String

    Public kod_nozolog As String
    ''' <summary>
    ''' Place part of the row filter, taken from the selected tree node: empty for the region root,
    ''' otherwise "MO ='code'" or "MCOD ='code'". A trailing " and " is present only when
    ''' Filtr_MZSR.w_filtr is non-empty, so the two parts can be joined by plain concatenation.
    ''' </summary>
    Public w_filtr_form2 As String

    ''' <summary>
    ''' MO code of the tree node last matched by name, used to build the "MO =" filter.
    ''' </summary>
    Public znachmo As String

    ''' <summary>
    ''' Rebuilt after every load over DOP_Persona.REG_PERSONA. Its RowFilter is kept equal to
    ''' BindingSource1.Filter so the patient registry report sees only the rows shown in the grid.
    ''' </summary>
    Public view_persona As DataView
    ''' <summary>
    ''' Value of the first cell of the selected grid row, set just before Podrobno_MZSR opens;
    ''' Shared so the dialog can read it through the class.
    ''' </summary>
    Public Shared idp As Integer

    ''' <summary>
    ''' Proxies are Shared, so the Url and credentials set in Load stay in force for Button1_Click
    ''' and the background workers.
    ''' </summary>
    Public Shared WebServiceFEDREG As New REGISTR.localhost2.FEDREG
    Public Shared WebServiceMKB As New REGISTR.localhost4.MKB
    Public Shared WebServiceDOPPERSONA As New REGISTR.localhost17.DOP_PERSONA
    Public Shared WebServiceTVR As New REGISTR.localhost12.TVR


    ''' <summary>
    ''' Dataset bound to the grid. Each load clears it and then merges in the new rows; the
    ''' worker-based loads do this in RunWorkerCompleted, on the form's thread.
    ''' </summary>
    Public Shared DOP_Persona As New REGISTR.localhost17.REG_PERSONA_VKL1
    ''' <summary>
    ''' Lookup datasets refilled by the workers only to read a display name from their first row.
    ''' </summary>
    Public Shared MONAME As New REGISTR.localhost5.MO_VIAKODMO1
    Public Shared TVR_VIA_LPU As New REGISTR.localhost12.TVR_VIAMCOD1

    Public Shared MKB_VIA_NOZOLOG As New REGISTR.localhost4.MKB_VIANOZOLOG1
    Public Shared MKB_kodmkb As New REGISTR.localhost4.MKB_VIAKODMKB1

    Public Event CellFormatting As System.Windows.Forms.DataGridViewCellFormattingEventHandler

    ''' <summary>
    ''' Turns Form1's registry menu item back on when this form closes.
    ''' </summary>
    Private Sub PERSONA_MZSR_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.РегистрToolStripMenuItem1.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads the data first and builds the place tree afterwards. If anything inside the Try
    ''' throws, a message is shown and control jumps to the 2: label. That path skips the tree and
    ''' hides every data menu item, but the form stays open.
    ''' </summary>
    Private Sub PERSONA_MZSR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i, j, k As Integer
        Dim MO_CHAR As String
        Dim LPUCHAR As String


        Dim w_mo_1 As Integer
        Dim w_mo As Integer


        Dim W_mlpu As Integer
        Cursor = Cursors.WaitCursor
        Label27.Text = ""
        Label1.Text = ""
        Label28.Text = ""


        Try

            ' Uses the Windows identity of the current user. Each service URL is Dopusk.URL with
            ' the .asmx name appended directly, so Dopusk.URL must already end with a path
            ' separator.
            WebServiceFEDREG.Credentials = System.Net.CredentialCache.DefaultCredentials
            WebServiceFEDREG.Url = Dopusk.URL + "FEDREG.asmx"
            ' Lets the proxy accept gzip or deflate compressed responses.
            WebServiceFEDREG.EnableDecompression = True

            WebServiceDOPPERSONA.Credentials = System.Net.CredentialCache.DefaultCredentials
            WebServiceDOPPERSONA.EnableDecompression = True
            WebServiceDOPPERSONA.Url = Dopusk.URL + "DOP_PERSONA.asmx"

            WebServiceMKB.Credentials = System.Net.CredentialCache.DefaultCredentials
            WebServiceMKB.Url = Dopusk.URL + "MKB.asmx"
            WebServiceMKB.EnableDecompression = True

            WebServiceTVR.Credentials = System.Net.CredentialCache.DefaultCredentials
            WebServiceTVR.Url = Dopusk.URL + "TVR.asmx"
            WebServiceTVR.EnableDecompression = True


            ' KAT 0 and 1 fetch all rows through BackgroundWorker1. KAT 2 fetches by Dopusk.MO and
            ' KAT 3 by Dopusk.MCOD, through workers 2 and 3. KAT 4 fetches by Dopusk.MO
            ' synchronously. Any other value loads nothing and leaves view_persona as Nothing.
            Select Case Dopusk.KAT
                Case 0
                    ПодробноToolStripMenuItem.Visible = True
                    ФильтрToolStripMenuItem.Visible = True
                    ПоискToolStripMenuItem.Visible = True

                    '***********************************************

                    BackgroundWorker1.RunWorkerAsync()
                    ' ShowDialog blocks here until the worker's RunWorkerCompleted closes
                    ' zagruzka, so the binding below runs only after DOP_Persona has been
                    ' refilled. On Cancel, CancelAsync only raises a flag: the service call in
                    ' progress still runs to its end.
                    Dim result As DialogResult = zagruzka.ShowDialog()
                    If result = Windows.Forms.DialogResult.Cancel Then
                        BackgroundWorker1.CancelAsync()
                        zagruzka.Close()
                    End If

                    '***********************************************

                    BindingSource1.DataSource = DOP_Persona
                    BindingSource1.DataMember = "Reg_Persona"
                    ' A new DataView starts with no RowFilter; the tree selection later in Load
                    ' sets one.
                    view_persona = New DataView(DOP_Persona.REG_PERSONA)

                Case 1
                    '*************************************************

                    BackgroundWorker1.RunWorkerAsync()
                    Dim result As DialogResult = zagruzka.ShowDialog()
                    If result = Windows.Forms.DialogResult.Cancel Then
                        BackgroundWorker1.CancelAsync()
                        zagruzka.Close()
                    End If

                    '*************************************************

                    BindingSource1.DataSource = DOP_Persona
                    BindingSource1.DataMember = "Reg_Persona"
                    view_persona = New DataView(DOP_Persona.REG_PERSONA)

                Case 2
                    ПечатьToolStripMenuItem.Visible = False

                    '*************************************


                    BackgroundWorker2.RunWorkerAsync()

                    Dim result As DialogResult = zagruzka.ShowDialog()
                    If result = Windows.Forms.DialogResult.Cancel Then
                        BackgroundWorker2.CancelAsync()
                        zagruzka.Close()
                    End If

                    '****************************************
                    BindingSource1.DataSource = DOP_Persona
                    BindingSource1.DataMember = "Reg_Persona"
                    view_persona = New DataView(DOP_Persona.REG_PERSONA)

                Case 3
                    ПечатьToolStripMenuItem.Visible = False

                    BackgroundWorker3.RunWorkerAsync() 'выполнение фоновой операции

                    Dim result As DialogResult = zagruzka.ShowDialog()
                    If result = Windows.Forms.DialogResult.Cancel Then
                        BackgroundWorker3.CancelAsync()
                        zagruzka.Close()
                    End If

                    '****************************************
                    BindingSource1.DataSource = DOP_Persona
                    BindingSource1.DataMember = "Reg_Persona"
                    view_persona = New DataView(DOP_Persona.REG_PERSONA)

                Case 4
                    ПечатьToolStripMenuItem.Visible = False

                    ' Runs on the form's thread with no loading dialog, so the form is
                    ' unresponsive until the service returns; an exception is handled by the
                    ' surrounding Catch.
                    DOP_Persona.Clear()
                    DOP_Persona.Merge(WebServiceDOPPERSONA.REG_PERSONA_VKL_MO(Dopusk.MO))

                    BindingSource1.DataSource = DOP_Persona
                    BindingSource1.DataMember = "Reg_Persona"
                    view_persona = New DataView(DOP_Persona.REG_PERSONA)

            End Select

            '****************************************
        Catch ex As Exception
            ' Jumping to 2: hides the data menus, because no rows or tree are available.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Регистр")
            GoTo 2
        End Try

        ' The region name from the first RF row becomes the root, always Nodes(0). AfterSelect and
        ' the filter handler recognise the root by comparing a node's text with this name.
        MO_CHAR = Dopusk.RF.RF.Item(0).NAIMRF
        TreeView1.Nodes.Add(MO_CHAR)

        TreeView1.SelectedNode = TreeView1.Nodes(0)    'узел Лечебное учреждение по умолчанию
        ' Counts are taken once and used as loop bounds for the MO and TLPU tables.
        j = Dopusk.MO_DS.MO.Rows.Count
        k = Dopusk.TLPU.TLPU.Rows.Count

        Select Case Dopusk.KAT

            Case 0 'Сотрудник Управления

                ' One top-level node is added per MO row after the root, so MO row i is Nodes(i +
                ' 1). Each TLPU row whose MO equals that row's MO becomes its child. Example: MO
                ' rows A(1) and B(2) with TLPU rows of MO 2, 1, 2 give root, A with one child and
                ' B with two.
                For i = 0 To j - 1
                    MO_CHAR = Dopusk.MO_DS.MO(i).NAIM
                    w_mo_1 = Dopusk.MO_DS.MO(i).MO
                    TreeView1.Nodes.Add(MO_CHAR)
                    For y = 0 To k - 1
                        LPUCHAR = Dopusk.TLPU.TLPU(y).M_NAMES
                        w_mo = Dopusk.TLPU.TLPU(y).MO
                        If w_mo = w_mo_1 Then
                            ' Setting SelectedNode raises AfterSelect each time, so the filter is
                            ' recomputed for every MO that receives a child while the tree is
                            ' being built.
                            TreeView1.SelectedNode = TreeView1.Nodes(i + 1)
                            Dim MyNode As System.Windows.Forms.TreeNode = TreeView1.SelectedNode
                            MyNode.Nodes.Add(LPUCHAR)
                        End If
                    Next
                Next

                ' Reselecting the root fires AfterSelect once more. That clears the place part, so
                ' the grid starts with only the Filtr_MZSR filter applied.
                TreeView1.SelectedNode = TreeView1.Nodes(0)    'узел Лечебное учреждение по умолчанию
            Case 1 'Сотрудник МО
                For i = 0 To j - 1
                    MO_CHAR = Dopusk.MO_DS.MO(i).NAIM
                    w_mo_1 = Dopusk.MO_DS.MO(i).MO
                    TreeView1.Nodes.Add(MO_CHAR)
                    For y = 0 To k - 1
                        LPUCHAR = Dopusk.TLPU.TLPU(y).M_NAMES
                        w_mo = Dopusk.TLPU.TLPU(y).MO
                        If w_mo = w_mo_1 Then
                            TreeView1.SelectedNode = TreeView1.Nodes(i + 1)
                            Dim MyNode As System.Windows.Forms.TreeNode = TreeView1.SelectedNode
                            MyNode.Nodes.Add(LPUCHAR)
                        End If
                    Next
                Next

                TreeView1.SelectedNode = TreeView1.Nodes(0)    'узел Лечебное учреждение по умолчанию

            ' Only the MO row equal to Dopusk.MO is added, and it becomes Nodes(1). Exit For keeps
            ' w_mo_1 at that code for the child loop. The code assumes Dopusk.MO appears among the
            ' MO rows, because children are attached to Nodes(1).
            Case 2 'Сотрудник МЛПУ
                For i = 0 To j - 1
                    w_mo_1 = Dopusk.MO_DS.MO(i).MO

                    If w_mo_1 = Dopusk.MO Then
                        MO_CHAR = Dopusk.MO_DS.MO(i).NAIM
                        TreeView1.Nodes.Add(MO_CHAR)
                        Exit For
                    End If
                Next

10:
                ' Every TLPU row of that MO becomes a child of the single MO node.
                For y = 0 To k - 1
                    LPUCHAR = Dopusk.TLPU.TLPU(y).M_NAMES
                    w_mo = Dopusk.TLPU.TLPU(y).MO
                    If w_mo = w_mo_1 Then
                        TreeView1.SelectedNode = TreeView1.Nodes(1)
                        Dim MyNode As System.Windows.Forms.TreeNode = TreeView1.SelectedNode
                        MyNode.Nodes.Add(LPUCHAR)
                    End If
                Next

            ' Same single MO node as KAT 2, but the only children added are TLPU rows whose MCOD
            ' equals Dopusk.MCOD.
            Case 3 'Сотрудник ЛПУ
                For i = 0 To j - 1
                    w_mo_1 = Dopusk.MO_DS.MO(i).MO

                    If w_mo_1 = Dopusk.MO Then
                        MO_CHAR = Dopusk.MO_DS.MO(i).NAIM
                        TreeView1.Nodes.Add(MO_CHAR)
                        Exit For
                    End If
                Next

20:
                For y = 0 To k - 1
                    W_mlpu = Dopusk.TLPU.TLPU(y).MCOD

                    If W_mlpu = Dopusk.MCOD Then
                        LPUCHAR = Dopusk.TLPU.TLPU(y).M_NAMES
                        TreeView1.SelectedNode = TreeView1.Nodes(1)
                        Dim MyNode As System.Windows.Forms.TreeNode = TreeView1.SelectedNode
                        MyNode.Nodes.Add(LPUCHAR)
                    End If

                Next

            ' Builds the same tree as KAT 2: the user's MO and all of its TLPU rows.
            Case 4 'Сотрудник Онкозаболеваний

                For i = 0 To j - 1
                    w_mo_1 = Dopusk.MO_DS.MO(i).MO

                    If w_mo_1 = Dopusk.MO Then
                        MO_CHAR = Dopusk.MO_DS.MO(i).NAIM
                        TreeView1.Nodes.Add(MO_CHAR)
                        Exit For
                    End If
                Next

110:
                For y = 0 To k - 1
                    LPUCHAR = Dopusk.TLPU.TLPU(y).M_NAMES
                    w_mo = Dopusk.TLPU.TLPU(y).MO
                    If w_mo = w_mo_1 Then
                        TreeView1.SelectedNode = TreeView1.Nodes(1)
                        Dim MyNode As System.Windows.Forms.TreeNode = TreeView1.SelectedNode
                        MyNode.Nodes.Add(LPUCHAR)
                    End If
                Next

        End Select

        ' The single-MO trees of KAT 2 to 4 are expanded; the KAT 0 and 1 trees stay collapsed.
        Select Case Dopusk.KAT
            Case 1 'Сотрудник МО
30:
            Case 2

                TreeView1.ExpandAll()
            Case 3

                TreeView1.ExpandAll()
            Case 4

                TreeView1.ExpandAll()
        End Select

        ' Focuses the grid and blanks the filter caption labels. GoTo 1 then skips the menu-hiding
        ' block, which is reached only from the load-failure path.
        DataGridView1.Select()
        Label1.Text = ""
        Label28.Text = ""
        GoTo 1
2:
        ПодробноToolStripMenuItem.Visible = False
        ФильтрToolStripMenuItem.Visible = False
        ПоискToolStripMenuItem.Visible = False
        ПечатьToolStripMenuItem.Visible = False
        РеестрПациентовToolStripMenuItem.Visible = False
        ПечатьСведенийToolStripMenuItem.Visible = False
        ВыводВФайлDbfToolStripMenuItem.Visible = False
1:
        ' Reached on both the success and the failure path, so the wait cursor never outlives
        ' Load.
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Turns the selected node into a place filter. The region root clears it, another level-0 node
    ''' filters by MO code and a level-1 node filters by MCOD. The result is then joined with
    ''' Filtr_MZSR.w_filtr. Example: an MO node with code 7 and no extra filter gives "MO ='7'";
    ''' with an extra filter X it gives "MO ='7' and X".
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim MO_CHAR As Object
        Dim a As String
        Dim j As Integer
        Dim k As Integer

        Dim w_strlpu As String
        Dim w_mcod As String

        j = Dopusk.MO_DS.MO.Rows.Count
        k = Dopusk.TLPU.TLPU.Rows.Count

        MO_CHAR = Trim(TreeView1.SelectedNode.Text.ToString)
        Label27.Text = MO_CHAR
        ' Level is stored in a String and converted back to a number by the Select Case
        ' comparison.
        a = TreeView1.SelectedNode.Level

        Select Case a
            Case 0
                ' Names are compared after trimming. Because the root check comes first, an MO
                ' whose name equals the region name would be treated as the root.
                If MO_CHAR = Trim(Dopusk.RF.RF.Rows(0).Item("NAIMRF").ToString) Then
                    w_filtr_form2 = ""
                    BindingSource1.Filter = w_filtr_form2 + Filtr_MZSR.w_filtr
                    view_persona.RowFilter = w_filtr_form2 + Filtr_MZSR.w_filtr
                Else
                    ' The loop does not stop at the first match, so if several MO rows share a
                    ' name, the code of the last one is used.
                    For x = 0 To j - 1
                        If MO_CHAR = Trim(Dopusk.MO_DS.MO.Rows(x).Item("NAIM").ToString) Then
                            znachmo = Trim(Dopusk.MO_DS.MO.Rows(x).Item("MO").ToString)

                            ' In VB, comparing a String with Nothing using = is also true for "",
                            ' so both a missing and an empty extra filter skip the " and " join.
                            If Filtr_MZSR.w_filtr = Nothing Then

                                w_filtr_form2 = "MO ='" + znachmo + "'"
                                BindingSource1.Filter = w_filtr_form2
                                view_persona.RowFilter = w_filtr_form2
                            Else
                                w_filtr_form2 = "MO ='" + znachmo + "' and "
                                BindingSource1.Filter = w_filtr_form2 + Filtr_MZSR.w_filtr
                                view_persona.RowFilter = w_filtr_form2 + Filtr_MZSR.w_filtr
                            End If
                        End If
                    Next
                End If

            ' Level 1 holds the TLPU children. They are matched by trimmed M_NAMES, so the last of
            ' several same-named rows supplies the MCOD.
            Case 1
                For x = 0 To k - 1
                    w_strlpu = Trim(Dopusk.TLPU.TLPU.Rows(x).Item("M_NAMES").ToString)
                    If MO_CHAR = w_strlpu Then
                        w_mcod = Trim(Dopusk.TLPU.TLPU.Rows(x).Item("MCOD").ToString)

                        If Filtr_MZSR.w_filtr = Nothing Then
                            w_filtr_form2 = "MCOD ='" + w_mcod + "'"
                            BindingSource1.Filter = w_filtr_form2
                            view_persona.RowFilter = w_filtr_form2
                        Else
                            w_filtr_form2 = "MCOD ='" + w_mcod + "' and "
                            BindingSource1.Filter = w_filtr_form2 + Filtr_MZSR.w_filtr
                            view_persona.RowFilter = w_filtr_form2 + Filtr_MZSR.w_filtr
                        End If
                    End If
                Next

        End Select

    End Sub

    ''' <summary>
    ''' Needs exactly one selected row. The value of that row's first cell is stored in idp for
    ''' Podrobno_MZSR, which is then shown modally.
    ''' </summary>
    Private Sub ПодробноToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПодробноToolStripMenuItem.Click
        Dim selectedRows As Integer
        Dim j As Integer
        Dim x As Integer
        ' Counts only rows that are selected as whole rows; selected cells alone do not count.
        selectedRows = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)
        j = DataGridView1.Rows.Count

        If selectedRows > 1 Then
            MsgBox("Вы выбрали больше одной строки !", MsgBoxStyle.Exclamation, "Регистр")
        ElseIf selectedRows = 0 Then
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Регистр")
        ElseIf selectedRows = 1 Then

            For x = 0 To j - 1
                If DataGridView1.Rows(x).Selected Then
                    idp = DataGridView1.Rows(x).Cells(0).Value
                    Exit For
                End If
            Next

            Podrobno_MZSR.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' Searches the column the grid is currently sorted by for Find.str_find, which is read through
    ''' the class after the dialog closes. Because the grid is bound to BindingSource1, the list
    ''' index returned by Find is also the grid row index.
    ''' </summary>
    Private Sub ПоискToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПоискToolStripMenuItem.Click
        Dim result As DialogResult
        Dim FOR_FORM2 As New Find
        result = FOR_FORM2.ShowDialog()
        Dim str_char As String
        Dim kol As Integer
        Dim Strr As String
        Dim r_PO_INDEX As Integer


        If result = Windows.Forms.DialogResult.Cancel Then

        ElseIf result = Windows.Forms.DialogResult.OK Then
            If DataGridView1.SortedColumn Is Nothing Then
                MsgBox("Отсортируйте таблицу по колонке, в которой нужно искать !", MsgBoxStyle.Exclamation, "Поиск")
                Exit Sub
            End If
            ' From here on, any runtime error in this method jumps to 10: and is reported as a
            ' data-type mismatch.
            On Error GoTo 10

            ' Search runs on the column the grid is sorted by. With a search value that
            ' BindingSource.Find cannot convert to that column's type, the error jumps to 10.
            r_PO_INDEX = DataGridView1.SortedColumn.Index
            str_char = DataGridView1.Columns(r_PO_INDEX).DataPropertyName
            kol = BindingSource1.Find(str_char, Find.str_find)

            ' Find returns -1 when nothing matches, which leads to the "not found" message at 11:.
            If kol = -1 Then
                GoTo 11
            End If
            BindingSource1.Position = kol
            DataGridView1.Rows(kol).Selected = True

            GoTo 12
10:
            ' Only three columns have a display name for the message. For any other column Strr
            ' stays Nothing, which concatenates as empty text.
            Select Case str_char
                Case "ID"
                    Strr = "ID"
                Case "N_MZSR"
                    Strr = "№ MЗСР РФ"
                Case "KOD_MKB"
                    Strr = "Код МКБ-10"
            End Select
            MsgBox("Не верный тип данных для поиска по колонке - " + Strr + " !", MsgBoxStyle.Critical, "Поиск")
            GoTo 12
11:
            MsgBox("Заданный параметр не найден !", MsgBoxStyle.Exclamation, "Поиск")
        End If
12:
    End Sub

    ''' <summary>
    ''' Filtr_MZSR returns OK to apply its filter or Abort to fall back to the tree selection alone.
    ''' Any other result changes nothing. With OK there are three cases: no place part, so the extra
    ''' filter is used alone; no extra filter, so the place part is rebuilt from the node; or both,
    ''' which are joined with " and ".
    ''' </summary>
    Private Sub ФильтрToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ФильтрToolStripMenuItem.Click

        Dim result As DialogResult
        Dim i As Integer
        Dim a As String
        Dim j As Integer
        Dim k As Integer
        Dim MO_CHAR As Object

        j = Dopusk.MO_DS.MO.Rows.Count
        k = Dopusk.TLPU.TLPU.Rows.Count
        result = Filtr_MZSR.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then

            ' True for "" as well, which is the value set when the root is selected.
            If w_filtr_form2 = Nothing Then
                BindingSource1.Filter = Filtr_MZSR.w_filtr
                view_persona.RowFilter = Filtr_MZSR.w_filtr

                Label1.Text = Filtr_MZSR.w_filtr_vis_1
                Label28.Text = Filtr_MZSR.w_filtr_vis_2
            ElseIf Filtr_MZSR.w_filtr = Nothing Then


                j = Dopusk.MO_DS.MO.Rows.Count
                k = Dopusk.TLPU.TLPU.Rows.Count
                MO_CHAR = TreeView1.SelectedNode.Text.ToString
                Label27.Text = MO_CHAR
                a = TreeView1.SelectedNode.Level

                ' The region node clears the place part, an LPU node filters by its MCOD and an MO
                ' node by its MO code.
                If a = 0 And MO_CHAR = Dopusk.RF.RF.Item(0).NAIMRF Then
                    w_filtr_form2 = ""
                    BindingSource1.Filter = w_filtr_form2 + Filtr_MZSR.w_filtr
                    view_persona.RowFilter = w_filtr_form2 + Filtr_MZSR.w_filtr
                ElseIf a = 1 Then
                    ' This branch only sets w_filtr_form2; the filter is applied after the If
                    ' block.
                    For i = 0 To k - 1
                        If MO_CHAR = Dopusk.TLPU.TLPU(i).M_NAMES Then
                            w_filtr_form2 = "MCOD ='" + Dopusk.TLPU.TLPU(i).MCOD + "'"
                        End If
                    Next
                Else
                    For i = 0 To j - 1
                        If MO_CHAR = Dopusk.MO_DS.MO(i).NAIM Then
                            znachmo = Dopusk.MO_DS.MO(i).MO
                        End If
                    Next

                    If Filtr_MZSR.w_filtr = Nothing Then
                        w_filtr_form2 = "MO ='" + znachmo + "'"
                        BindingSource1.Filter = w_filtr_form2
                        view_persona.RowFilter = w_filtr_form2
                    Else
                        w_filtr_form2 = "MO ='" + znachmo + "' and "
                        BindingSource1.Filter = w_filtr_form2 + Filtr_MZSR.w_filtr
                        view_persona.RowFilter = w_filtr_form2 + Filtr_MZSR.w_filtr
                    End If

                End If

                ' In this branch the extra filter is empty, so the place part on its own is the
                ' whole filter. It replaces whatever the inner branches assigned.
                BindingSource1.Filter = w_filtr_form2
                view_persona.RowFilter = w_filtr_form2

                Label1.Text = Filtr_MZSR.w_filtr_vis_1
                Label28.Text = Filtr_MZSR.w_filtr_vis_2

            Else
                ' Adds the joining " and " only when it is missing. For example, "MCOD ='5'"
                ' becomes "MCOD ='5' and X", while "MO ='7' and " is used as it is.
                BindingSource1.Filter = If(w_filtr_form2.EndsWith(" and "), w_filtr_form2, w_filtr_form2 + " and ") + Filtr_MZSR.w_filtr
                view_persona.RowFilter = If(w_filtr_form2.EndsWith(" and "), w_filtr_form2, w_filtr_form2 + " and ") + Filtr_MZSR.w_filtr
                Label1.Text = Filtr_MZSR.w_filtr_vis_1
                Label28.Text = Filtr_MZSR.w_filtr_vis_2
            End If
        ElseIf result = Windows.Forms.DialogResult.Abort Then
            j = Dopusk.MO_DS.MO.Rows.Count
            k = Dopusk.TLPU.TLPU.Rows.Count

            MO_CHAR = TreeView1.SelectedNode.Text.ToString
            Label27.Text = MO_CHAR
            a = TreeView1.SelectedNode.Level

            If a = 0 And MO_CHAR = Dopusk.RF.RF.Item(0).NAIMRF Then
                w_filtr_form2 = ""
                BindingSource1.Filter = w_filtr_form2 + Filtr_MZSR.w_filtr
                view_persona.RowFilter = w_filtr_form2 + Filtr_MZSR.w_filtr
            ElseIf a = 1 Then
                For i = 0 To k - 1
                    If MO_CHAR = Dopusk.TLPU.TLPU(i).M_NAMES Then
                        w_filtr_form2 = "MCOD ='" + Dopusk.TLPU.TLPU(i).MCOD + "'"
                    End If
                Next
            Else
                For i = 0 To j - 1
                    If MO_CHAR = Dopusk.MO_DS.MO(i).NAIM Then
                        znachmo = Dopusk.MO_DS.MO(i).MO
                    End If
                Next

                If Filtr_MZSR.w_filtr = Nothing Then

                    w_filtr_form2 = "MO ='" + znachmo + "'"
                    BindingSource1.Filter = w_filtr_form2
                    view_persona.RowFilter = w_filtr_form2
                Else
                    w_filtr_form2 = "MO ='" + znachmo + "' and "
                    BindingSource1.Filter = w_filtr_form2 + Filtr_MZSR.w_filtr
                    view_persona.RowFilter = w_filtr_form2 + Filtr_MZSR.w_filtr
                End If
            End If

            ' Applies the place part on its own and shows the dialog's caption texts.
            BindingSource1.Filter = w_filtr_form2
            view_persona.RowFilter = w_filtr_form2

            Label1.Text = Filtr_MZSR.w_filtr_vis_1
            Label28.Text = Filtr_MZSR.w_filtr_vis_2

        End If
    End Sub

    ''' <summary>
    ''' Opens the FastReport designer on kolvo_bolnyh.frx with the whole REG_PERSONA table
    ''' registered as "persona", ignoring the grid filter. The previous Report1 is disposed before
    ''' it is replaced.
    ''' </summary>
    Private Sub СведенияОКоличествеБольныхToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СведенияОКоличествеБольныхToolStripMenuItem.Click

        If Report1 IsNot Nothing Then Report1.Dispose()
        Report1 = New FastReport.Report
        Report1.Load(Application.StartupPath + "\kolvo_bolnyh.frx")

        Report1.RegisterData(DOP_Persona.REG_PERSONA, "persona")
        Report1.Design()

    End Sub

    ''' <summary>
    ''' Fills the kart.frx card parameters from a single selected row. Values are read by fixed grid
    ''' column index, so reordering or inserting grid columns changes what is printed.
    ''' </summary>
    Private Sub ПечатьСведенийToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПечатьСведенийToolStripMenuItem.Click
        Dim selectedRows As Integer
        Dim j As Integer
        Dim x As Integer
        Dim p_DOCument As String
        Dim p_doc As String
        Dim V_kodmo As String
        Dim i, k As Integer

        selectedRows = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Selected)
        j = DataGridView1.Rows.Count

        If selectedRows > 1 Then
            MsgBox("Вы выбрали больше одной строки !", MsgBoxStyle.Exclamation, "Регистр")
        ElseIf selectedRows = 0 Then
            MsgBox("Вы не выбрали ни одной строки !", MsgBoxStyle.Exclamation, "Регистр")

        Else

            If Report1 IsNot Nothing Then Report1.Dispose()
            Report1 = New FastReport.Report
            Report1.Load(Application.StartupPath + "\kart.frx")

            k = DataGridView1.Rows.Count
            ' Every row is scanned, but only the one selected row supplies the parameters.
            For x = 0 To k - 1
                If DataGridView1.Rows(x).Selected Then
                    Cursor = Cursors.WaitCursor
                    Report1.SetParameterValue("FAM", Trim(DataGridView1.Rows(x).Cells(5).Value.ToString))
                    Report1.SetParameterValue("IM", Trim(DataGridView1.Rows(x).Cells(6).Value.ToString))
                    Report1.SetParameterValue("OT", Trim(DataGridView1.Rows(x).Cells(7).Value.ToString))
                    Report1.SetParameterValue("W", Trim(DataGridView1.Rows(x).Cells(8).Value.ToString))
                    ' Keeps the first 10 characters of the date's text, which requires the value's
                    ' text to be at least 10 characters long.
                    Report1.SetParameterValue("DR", Trim(DataGridView1.Rows(x).Cells(9).Value.ToString).Substring(0, 10))

                    Report1.SetParameterValue("SER_N_POLOMS", Trim(DataGridView1.Rows(x).Cells(17).Value.ToString) + " " + Trim(DataGridView1.Rows(x).Cells(18).Value.ToString))
                    Report1.SetParameterValue("RABOTA", Trim(DataGridView1.Rows(x).Cells(29).Value.ToString))
                    Report1.SetParameterValue("ADRES", Trim(DataGridView1.Rows(x).Cells(10).Value.ToString))
                    Report1.SetParameterValue("SER_DOC", Trim(DataGridView1.Rows(x).Cells(11).Value.ToString))
                    Report1.SetParameterValue("N_DOC", Trim(DataGridView1.Rows(x).Cells(12).Value.ToString))

                    p_doc = Trim(DataGridView1.Rows(x).Cells(13).Value.ToString)


                    i = Dopusk.DOC.DOC.Rows.Count

                    ' Finds the document name whose KOD equals the row's document code. If there
                    ' is no match, doc_naim is not set by this code.
                    For y = 0 To i - 1
                        If p_doc = Dopusk.DOC.DOC.Rows(y).Item("KOD") Then

                            p_DOCument = Dopusk.DOC.DOC.Rows(y).Item("NAME")
                            Report1.SetParameterValue("doc_naim", p_DOCument)

                        End If
                    Next

                    Report1.SetParameterValue("VIDAN_DOC_DATA_VID", Trim(DataGridView1.Rows(x).Cells(14).Value.ToString) + " " + Trim(DataGridView1.Rows(x).Cells(15).Value.ToString).Substring(0, 10))
                    Report1.SetParameterValue("MKB", Trim(DataGridView1.Rows(x).Cells(20).Value.ToString))

                    V_kodmo = Trim(DataGridView1.Rows(x).Cells(1).Value.ToString)
                    Report1.SetParameterValue("SS", V_kodmo)

                    ' The cell text is compared numerically with 1. A value of 1 prints "No" for
                    ' MUN and "Yes" for FED; any other number prints the reverse.
                    If Trim(DataGridView1.Rows(x).Cells(27).Value.ToString) = 1 Then
                        Report1.SetParameterValue("MUN", "Нет")
                        Report1.SetParameterValue("FED", "Да")
                    Else
                        Report1.SetParameterValue("MUN", "Да")
                        Report1.SetParameterValue("FED", "Нет")
                    End If

                    Report1.SetParameterValue("N_MZSR", Trim(DataGridView1.Rows(x).Cells(4).Value.ToString))

                End If
            Next

            Cursor = Cursors.Default
            Report1.Show()

        End If
    End Sub

    ''' <summary>
    ''' Copies the empty template reg7.dbf from the application folder into the chosen folder, then
    ''' fills it in BackgroundWorker4 while Pogodite waits modally. CopyTo does not overwrite, so if
    ''' reg7.dbf already exists there, the copy fails and the export is skipped.
    ''' </summary>
    Private Sub ВыводВФайлDbfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВыводВФайлDbfToolStripMenuItem.Click

        Dim MySourceFile As New FileInfo(Application.StartupPath + "\reg7.dbf")

        Dim result As DialogResult
        Dim result1 As DialogResult
        result = FolderBrowserDialog1.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then

            Cursor = Cursors.WaitCursor
            Try
                MySourceFile.CopyTo(FolderBrowserDialog1.SelectedPath + "\reg7.dbf")

            Catch ex As Exception

                MsgBox(ex.Message, MsgBoxStyle.Critical, "Контроль")
                Cursor = Cursors.Default

                GoTo 10
            End Try

        End If
        ' Reached only when the copy succeeded, because a failed copy jumps to 10:.
        If Not (result = Windows.Forms.DialogResult.Cancel) Then

            BackgroundWorker4.RunWorkerAsync() 'выполнение фоновой операции
            ' запускаем форму загрузки.
            result1 = Pogodite.ShowDialog()
            If result1 = Windows.Forms.DialogResult.Cancel Then
                BackgroundWorker4.CancelAsync()
                Pogodite.Close()
            End If

        End If
10:
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Appends one record to the copied reg7.dbf for every row of DOP_Persona.REG_PERSONA, whatever
    ''' the grid filter shows. The connection is opened and closed once per row.
    ''' </summary>
    Private Sub BackgroundWorker4_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker4.DoWork
        Dim ss As String
        Dim fam As String
        Dim n_mzsr As String 'номер регистра

        Dim im As String
        Dim ot As String
        Dim w As String
        Dim ADRES As String
        Dim dr As String
        Dim C_DOC As String
        Dim SERIA_DOC As String
        Dim N_DOC As String
        Dim snn_doc As String
        Dim SERIA_OMS As String
        Dim N_OMS As String
        Dim snn_OMS As String

        Dim V_kod_mkb As String

        Dim OKATO_REG As Integer

        Dim STATUS_PRIKAZ As Integer
        Dim DATE_STATUS As Date

        Dim DATE_BEGIN1 As String
        Dim DATE_BEGIN2 As String
        Dim DATE_BEGIN3 As String
        Dim DATE_BEGIN4 As String
        Dim DATE_BEGIN5 As Integer
        Dim I1 As Integer


        For i = 0 To DOP_Persona.REG_PERSONA.Count - 1
            ss = DOP_Persona.REG_PERSONA.Rows(i).Item("ss").ToString
            n_mzsr = DOP_Persona.REG_PERSONA.Rows(i).Item("N_MZSR").ToString
            fam = Trim(DOP_Persona.REG_PERSONA.Rows(i).Item("FAM").ToString)
            im = Trim(DOP_Persona.REG_PERSONA.Rows(i).Item("IM").ToString)
            ot = Trim(DOP_Persona.REG_PERSONA.Rows(i).Item("OT").ToString)
            w = Trim(DOP_Persona.REG_PERSONA.Rows(i).Item("W").ToString)
            ADRES = Trim(DOP_Persona.REG_PERSONA.Rows(i).Item("adres").ToString)
            ' Keeps the first 10 characters of the birth date's text.
            dr = DOP_Persona.REG_PERSONA.Rows(i).Item("DR").ToString.Substring(0, 10)
            C_DOC = DOP_Persona.REG_PERSONA.Rows(i).Item("C_DOC").ToString
            SERIA_DOC = Trim(DOP_Persona.REG_PERSONA.Rows(i).Item("SERIA_DOC").ToString)
            N_DOC = Trim(DOP_Persona.REG_PERSONA.Rows(i).Item("N_DOC").ToString)
            ' Trimming after the join drops the space when the series is empty. Series "" with
            ' number "123" gives "123"; "AB" with "123" gives "AB 123".
            snn_doc = Trim(SERIA_DOC + " " + N_DOC)

            SERIA_OMS = Trim(DOP_Persona.REG_PERSONA.Rows(i).Item("SERIA_OMS").ToString)
            N_OMS = Trim(DOP_Persona.REG_PERSONA.Rows(i).Item("N_OMS").ToString)
            snn_OMS = Trim(SERIA_OMS + " " + N_OMS)
            V_kod_mkb = Trim(DOP_Persona.REG_PERSONA.Rows(i).Item("KOD_MKB").ToString)

            ' Taken from the first RF row and identical for every record; CInt throws if the value
            ' is not numeric.
            OKATO_REG = CInt(Dopusk.RF.Tables(0).Rows(0).Item("OKATOREG"))

            ' The status text is converted implicitly to Integer, so it must hold a number.
            STATUS_PRIKAZ = DOP_Persona.REG_PERSONA.Rows(i).Item("status").ToString
            DATE_STATUS = DOP_Persona.REG_PERSONA.Rows(i).Item("DATE_status").ToString.Substring(0, 10)

            ' Status 40 puts the status date into DB_EDV and DATE_RSB, leaves DE_EDV and DATE_RSE
            ' empty, and writes 1 to S_EDV and 0 to U_TYPE. Status 50 leaves all four dates empty and
            ' writes 0 to S_EDV and U_TYPE.
            Select Case STATUS_PRIKAZ
                Case 40
                    DATE_BEGIN1 = DATE_STATUS
                    DATE_BEGIN2 = DATE_STATUS
                    DATE_BEGIN3 = ""
                    DATE_BEGIN4 = ""
                    DATE_BEGIN5 = 0
                    I1 = 1
                Case 50
                    DATE_BEGIN1 = ""
                    DATE_BEGIN2 = ""
                    DATE_BEGIN3 = ""
                    DATE_BEGIN4 = ""
                    DATE_BEGIN5 = 0
                    I1 = 0
            End Select

            ' Jet's dBASE provider uses the folder as the data source and the file name as the
            ' table name.
            Dim file As System.IO.FileInfo = New System.IO.FileInfo(FolderBrowserDialog1.SelectedPath + "\reg7.dbf")
            Dim path As Object = file.DirectoryName
            Dim name As Object = file.Name

            OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & ";Persist Security Info=False;Extended Properties=dBASE IV"
            Dim query = "INSERT INTO [" & name & "] (UNRZ,SS,SN_POL,FAM,IM,OT,W,DR,SN_DOC,C_DOC,ADRES,DOM,KOR,KV,OKATO_REG,S_EDV,DB_EDV,DE_EDV,C_KAT1,C_KAT2,DATE_RSB,DATE_RSE,U_TYPE,D_TYPE,MKB,DATE_REG7 )  Values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
            ' The 26 values must stay in the same order as the 26 columns in the INSERT list. Date
            ' variables keep their values from the previous row when the status is neither 40 nor
            ' 50. They are still Nothing if the first row has such a status.
            Dim values() As String = {n_mzsr, ss, snn_OMS, fam, im, ot, w, dr, snn_doc, C_DOC, ADRES, "", "", "", CStr(OKATO_REG), CStr(I1), DATE_BEGIN1, DATE_BEGIN3, "", "", DATE_BEGIN2, DATE_BEGIN4, CStr(DATE_BEGIN5), "", V_kod_mkb, CStr(System.DateTime.Today)}

            Try

                OleDbConnection1.Open()
                OleDbCommand1.CommandText = query
                OleDbCommand1.Parameters.Clear()
                For Each value As String In values
                    ' Jet OLE DB binds parameters by position, not by name. If(value, "") writes
                    ' Nothing as an empty string.
                    OleDbCommand1.Parameters.AddWithValue("?", If(value, ""))
                Next
                OleDbCommand1.ExecuteNonQuery()
                OleDbConnection1.Close()

            Catch ex As Exception
                ' One failed insert stops the export. The jump to 10: runs Finally first and skips
                ' the success message. Records already inserted stay in the file.
                BackgroundWorker4.CancelAsync()
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Регистр")
                GoTo 10
            Finally
                OleDbConnection1.Close()

            End Try
            ' Cancellation is checked after each record, so a cancelled export leaves a partly
            ' filled file.
            If BackgroundWorker4.CancellationPending Then
                e.Cancel = True
                Exit Sub
            End If
        Next
        MsgBox("Файл успешно записан!", MsgBoxStyle.Information, "Регистр")
10:
        If BackgroundWorker4.CancellationPending Then
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Closing Pogodite ends the modal ShowDialog in the export handler, whether the export
    ''' finished, failed or was cancelled.
    ''' </summary>
    Private Sub BackgroundWorker4_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker4.RunWorkerCompleted
        Pogodite.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Reloads the rows in the same way as Load, without rebuilding the tree or the menus. The new
    ''' DataView starts unfiltered, so it takes the current BindingSource1.Filter afterwards.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Cursor = Cursors.WaitCursor
        Try
            Select Case Dopusk.KAT
                Case 0
                    '***********************************************

                    BackgroundWorker1.RunWorkerAsync()

                    Dim result As DialogResult = zagruzka.ShowDialog()
                    If result = Windows.Forms.DialogResult.Cancel Then
                        BackgroundWorker1.CancelAsync()
                        zagruzka.Close()
                    End If

                    '***********************************************

                    BindingSource1.DataSource = DOP_Persona
                    BindingSource1.DataMember = "Reg_Persona"
                    view_persona = New DataView(DOP_Persona.REG_PERSONA)

                Case 1

                    BackgroundWorker1.RunWorkerAsync()

                    Dim result As DialogResult = zagruzka.ShowDialog()
                    If result = Windows.Forms.DialogResult.Cancel Then
                        BackgroundWorker1.CancelAsync()
                        zagruzka.Close()
                    End If

                    '***********************************************
                    BindingSource1.DataSource = DOP_Persona
                    BindingSource1.DataMember = "Reg_Persona"
                    view_persona = New DataView(DOP_Persona.REG_PERSONA)

                Case 2

                    BackgroundWorker2.RunWorkerAsync() 'выполнение фоновой операции

                    Dim result As DialogResult = zagruzka.ShowDialog()
                    If result = Windows.Forms.DialogResult.Cancel Then
                        BackgroundWorker2.CancelAsync()
                        zagruzka.Close()
                    End If

                    '****************************************
                    BindingSource1.DataSource = DOP_Persona
                    BindingSource1.DataMember = "Reg_Persona"
                    view_persona = New DataView(DOP_Persona.REG_PERSONA)


                Case 3

                    BackgroundWorker3.RunWorkerAsync() 'выполнение фоновой операции

                    Dim result As DialogResult = zagruzka.ShowDialog()
                    If result = Windows.Forms.DialogResult.Cancel Then
                        BackgroundWorker3.CancelAsync()
                        zagruzka.Close()
                    End If

                    '****************************************
                    BindingSource1.DataSource = DOP_Persona
                    BindingSource1.DataMember = "Reg_Persona"
                    view_persona = New DataView(DOP_Persona.REG_PERSONA)


                Case 4

                    DOP_Persona.Clear()
                    DOP_Persona.Merge(WebServiceDOPPERSONA.REG_PERSONA_VKL_MO(Dopusk.MO))
                    BindingSource1.DataSource = DOP_Persona
                    BindingSource1.DataMember = "Reg_Persona"
                    view_persona = New DataView(DOP_Persona.REG_PERSONA)

            End Select
            view_persona.RowFilter = BindingSource1.Filter


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Регистр")
        End Try
        Cursor = Cursors.Default

    End Sub

    Private Sub РеестрПациентовToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles РеестрПациентовToolStripMenuItem.Click
        If Report1 IsNot Nothing Then Report1.Dispose()
        Report1 = New FastReport.Report
        Report1.Load(Application.StartupPath + "\reestr_persona.frx")

        Report1.RegisterData(view_persona, "persona")
        Report1.SetParameterValue("label27", Label27.Text)
        Report1.SetParameterValue("label1", Label1.Text)
        Report1.SetParameterValue("label28", Label28.Text)


        Report1.Show()
    End Sub

    Private Sub ПланЛеченияПацинтаToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim FOR_FORM As New Plan

        FOR_FORM.Show()

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The service result travels in e.Result and is merged in RunWorkerCompleted, so the bound
        ' dataset is never changed from the worker thread.
        e.Result = WebServiceDOPPERSONA.REG_PERSONA_VKL()
        If BackgroundWorker1.CancellationPending Then
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' DOP_Persona is bound to the grid, so the loaded rows replace it here, on the form's
        ' thread. Closing zagruzka ends ShowDialog in Load or Button1_Click. This runs on success,
        ' cancellation and error alike.
        DOP_Persona.Clear()
        If e.Error Is Nothing AndAlso Not e.Cancelled Then DOP_Persona.Merge(e.Result)
        zagruzka.Close()
    End Sub

    ''' <summary>
    ''' Besides the rows for Dopusk.MO, it reads the MO name into MO_Name_fakt. If that lookup
    ''' returns no rows, the exception becomes e.Error and the fetched rows are discarded as well.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        e.Result = WebServiceDOPPERSONA.REG_PERSONA_VKL_MO(Dopusk.MO)

        MONAME.Clear()
        MONAME.Merge(Dopusk.WebServiceMO.MO_VIAKODMO(Dopusk.MO))

        MO_Name_fakt = MONAME.MO.Item(0).NAIM

        If BackgroundWorker2.CancellationPending Then
            e.Cancel = True
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Same hand-off as BackgroundWorker1's completion. Reading e.Result when an error or
    ''' cancellation occurred would throw, hence the AndAlso guard.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        DOP_Persona.Clear()
        If e.Error Is Nothing AndAlso Not e.Cancelled Then DOP_Persona.Merge(e.Result)
        zagruzka.Close()
    End Sub

    ''' <summary>
    ''' Fetches the rows for Dopusk.MCOD, then the first names returned by the TVR and MO lookups.
    ''' An exception in any of these calls discards the whole load.
    ''' </summary>
    Private Sub BackgroundWorker3_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        e.Result = WebServiceDOPPERSONA.REG_PERSONA_VKL_MCOD(Dopusk.MCOD)

        TVR_VIA_LPU.Clear()
        TVR_VIA_LPU.Merge(WebServiceTVR.CallTVR(Dopusk.MCOD))
        LPU_Name = TVR_VIA_LPU.TLPU.Item(0).M_NAMES

        MONAME.Clear()
        MONAME.Merge(Dopusk.WebServiceMO.MO_VIAKODMO(Dopusk.MO))
        MO_Name_fakt = MONAME.MO.Item(0).NAIM

        If BackgroundWorker3.CancellationPending Then
            e.Cancel = True
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Same hand-off as the other loaders: the dataset is cleared, refilled only on success, and
    ''' zagruzka is closed.
    ''' </summary>
    Private Sub BackgroundWorker3_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker3.RunWorkerCompleted
        DOP_Persona.Clear()
        If e.Error Is Nothing AndAlso Not e.Cancelled Then DOP_Persona.Merge(e.Result)
        zagruzka.Close()
    End Sub

End Class
