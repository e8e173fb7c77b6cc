''' <summary>
''' The list of processed registers of dispensed prescriptions ("Обработанные реестры отпущенных
''' рецептов"), opened from Form1's menu and from Kontrol's Button5: number, date, type, approval
''' and counts of every stored register (KONTROL.REESTRAPT_GET). "Результаты контроля" opens the
''' chosen register's control results in ReestrRP_podrobno. Closing gives the menu item back.
''' </summary>
Public Class Reestr
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As New System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource1 As New System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As New System.Windows.Forms.Button
    Friend WithEvents Button2 As New System.Windows.Forms.Button

    ''' <summary>
    ''' Each Reestr has its own proxies and datasets. Button1 hands the MKB ones and APTEKA to
    ''' ReestrRP_podrobno.
    ''' </summary>
    Public WebServiceKONTROL As New localhost18.Kontrol
    Public WebServiceLS As New localhost19.LS
    Public WebServiceMKB As New localhost4.MKB
    Public WebServiceAPTEKA As New localhost20.APTEKA
    Public reestr As New localhost18.REESTRAPT1
    Public APTEKA As New localhost20.APTEKA1
    Public MKB_kodmkb As New localhost4.MKB_VIAKODMKB1
    Public SP_TOV As New localhost19.SP_TOV1

    Public Sub New()
        DataGridView1.SetBounds(12, 12, 776, 436)
        DataGridView1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.ReadOnly = True
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView1.MultiSelect = False
        For Each col In {Tuple.Create("NUM", "Номер"), Tuple.Create("DATE", "Дата"), Tuple.Create("TYPE_SCHET", "Тип"),
                Tuple.Create("UTV", "Утвержден"), Tuple.Create("DATE_UTV", "Дата утверждения"), Tuple.Create("KOL_RP", "Рецептов"),
                Tuple.Create("KOL_ZAP_L", "Записей L"), Tuple.Create("KOL_ZAP_P", "Записей P"), Tuple.Create("SUMMA", "Сумма (руб.)"),
                Tuple.Create("SL_OP", "Принято (руб.)")}
            ' UTV is a flag, so it gets a check box column, and every other field is shown as
            ' text.
            Dim c As DataGridViewColumn = If(col.Item1 = "UTV", New DataGridViewCheckBoxColumn, New DataGridViewTextBoxColumn)
            c.DataPropertyName = col.Item1
            c.Name = col.Item1
            c.HeaderText = col.Item2
            DataGridView1.Columns.Add(c)
        Next
        ' N2 shows both money columns with two decimals and group separators.
        DataGridView1.Columns("SUMMA").DefaultCellStyle.Format = "N2"
        DataGridView1.Columns("SL_OP").DefaultCellStyle.Format = "N2"
        ' The grid is bound to the dataset and its REESTRAPT table once. Load then clears and
        ' merges into the same object, so the rows appear without rebinding.
        BindingSource1.DataSource = reestr
        BindingSource1.DataMember = "REESTRAPT"
        DataGridView1.DataSource = BindingSource1
        Button1.SetBounds(548, 460, 150, 25)
        Button1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Button1.Text = "Результаты контроля"
        Button2.SetBounds(708, 460, 80, 25)
        Button2.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Button2.Text = "Выход"
        Me.ClientSize = New System.Drawing.Size(800, 497)
        Me.Controls.AddRange(New Control() {DataGridView1, Button1, Button2})
        Me.Text = "Обработанные реестры отпущенных рецептов"
    End Sub

    ''' <summary>The type of a register as Kontrol names it: 0 main, 1 additional, 2 corrected.</summary>
    Private Shared Function TypeText(ByVal type As Object) As String
        ' Select Case compares the Object against each number. Any value other than 0, 1 or 2
        ' gives an empty string.
        Select Case type
            Case 0
                Return "Основной"
            Case 1
                Return "Дополнительный"
            Case 2
                Return "Откорректированный"
        End Select
        Return ""
    End Function

    Private Sub Reestr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebServiceKONTROL.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceKONTROL.Url = Dopusk.URL & "KONTROL.asmx"
        WebServiceLS.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceLS.Url = Dopusk.URL & "LS.asmx"
        WebServiceMKB.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceMKB.Url = Dopusk.URL & "MKB.asmx"
        WebServiceAPTEKA.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceAPTEKA.Url = Dopusk.URL & "APTEKA.asmx"

        Cursor = Cursors.WaitCursor
        reestr.Clear()
        ' Every stored register is fetched, and the pharmacy list is loaded here for the results
        ' window.
        reestr.Merge(WebServiceKONTROL.REESTRAPT_GET())
        APTEKA.Clear()
        APTEKA.Merge(WebServiceAPTEKA.CallAPTEKA)
        Cursor = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Only TYPE_SCHET cells are translated, and DBNull cells keep the grid's own null display.
        ' FormattingApplied tells the grid the value is final.
        If DataGridView1.Columns(e.ColumnIndex).Name = "TYPE_SCHET" AndAlso Not IsDBNull(e.Value) Then
            e.Value = TypeText(e.Value)
            e.FormattingApplied = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the control results of the chosen register: its lines and patients (APT_RP_GET), the
    ''' error list, and one DataSet3 line per drug line with its patient, drug name and stored STATUS,
    ''' coloured as Kontrol colours them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BindingSource1.Current Is Nothing Then
            MsgBox("Вы не выбрали реестр !", vbExclamation, "Реестры") : Exit Sub
        End If
        Dim reg As DataRowView = BindingSource1.Current
        Dim X As Integer

        Cursor = Cursors.WaitCursor
        Dim fm As New ReestrRP_podrobno
        fm.APT_RP = New localhost18.APT_RP1
        ' The lines and patients are fetched for the ID of the chosen register only.
        fm.APT_RP.Merge(WebServiceKONTROL.APT_RP_GET(reg("ID")))
        fm.ERROR_RP = New localhost18.ERROR1
        fm.ERROR_RP.Merge(WebServiceKONTROL.ERROR_RP_GET())
        ' These are Shared members of ReestrRP_podrobno, set on the class, so the results window
        ' uses this Reestr's proxies and data.
        ReestrRP_podrobno.WebServiceMKB = WebServiceMKB
        ReestrRP_podrobno.MKB_kodmkb = MKB_kodmkb
        ReestrRP_podrobno.APTEKA = APTEKA

        ' Every L line is paired with every P row of the same trimmed SNILS. A line matching two
        ' patient rows yields two DataSet3 rows, and one matching none yields none.
        For Each row_L As DataRow In fm.APT_RP.APT_RP_L.Rows
            For Each row_P As DataRow In fm.APT_RP.APT_RP_P.Rows
                If Trim(row_P("SS")) = Trim(row_L("SS")) Then
                    Dim row_ds3 As DataRow = fm.DataSet3.Tables(0).NewRow()
                    row_ds3("SS") = Trim(row_L("SS"))
                    For Each col In {"FAM", "IM", "OT", "W", "DR", "C_KAT", "SN_POL"}
                        ' ToString turns DBNull patient fields into empty strings before they are
                        ' trimmed.
                        row_ds3(col) = Trim(row_P(col).ToString)
                    Next
                    For Each col In {"C_OGRN", "MCOD", "PCOD", "DS", "SN_LR", "DATE_VR", "C_FINL", "PR_LR", "A_COD", "NOMK_LS", "KO_ALL", "DOZ_ME",
                            "C_PFS", "DATE_OBR", "DATE_OTP", "SL_ALL", "D_TYPE", "ERR_TYPE", "ERR1_TYPE", "ERR2_TYPE", "STATUS"}
                        row_ds3(col) = row_L(col)
                    Next
                    SP_TOV.Clear()
                    ' One LS call is made per paired line, and the drug name is taken from the
                    ' first row it returns.
                    SP_TOV.Merge(WebServiceLS.SP_TOV(CInt(row_L("NOMK_LS"))))
                    row_ds3("TN") = SP_TOV.Tables(0).Rows(0).Item("NAME_MED").ToString()
                    fm.DataSet3.Tables(0).Rows.Add(row_ds3)
                End If
            Next
        Next
        ' The view is built after all rows are added, over DataTable1 of DataSet3.
        fm.view_DS3 = New DataView(fm.DataSet3.DataTable1)

        fm.MaskedTextBox1.Text = Trim(reg("NUM").ToString)
        fm.MaskedTextBox2.Text = CDate(reg("DATE")).ToShortDateString
        ' TypeText is reused so the header names the type the same way the grid does.
        fm.MaskedTextBox3.Text = TypeText(reg("TYPE_SCHET"))
        fm.Label2.Text = "Полный реестр рецептов"
        fm.TextBox1.Visible = False
        ' Under Mono a BindingSource chained on BindingSource5 clears its filter, and the hidden grids
        ' keep the column positions of their first source: bind them now to what Фильтр reads.
        fm.BindingSource1.DataSource = fm.APT_RP
        fm.BindingSource1.DataMember = "APT_RP_L"
        fm.BindingSource2.DataSource = fm.APT_RP
        fm.BindingSource2.DataMember = "APT_RP_L"
        ' The results open as an MDI child of Form1, non-modally.
        fm.MdiParent = Form1
        fm.Show()

        '' по цвету строки
        For X = 0 To fm.DataGridView3.RowCount - 1 Step 1
            Select Case fm.DataGridView3.Rows(X).Cells(13).Value.ToString
                Case 0
                    fm.DataGridView3.Rows(X).Cells(0).Style.BackColor = Color.LightPink
                Case 1
                    fm.DataGridView3.Rows(X).Cells(0).Style.BackColor = Color.LightGreen
                Case 2
                    fm.DataGridView3.Rows(X).Cells(0).Style.BackColor = Color.Yellow
            End Select
        Next
        Cursor = Cursors.Default
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Reestr_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' FormClosed fires whether the form is closed with Выход or with the window's close box.
        Form1.ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem.Enabled = True
    End Sub
End Class
