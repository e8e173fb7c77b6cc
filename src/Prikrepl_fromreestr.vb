''' <summary>
''' "Прикрепить" of the detached patients' register (reg_otkrepl): the patient's record in the
''' register (reg_otkrepl.Persona, read through reg_otkrepl.WebServicePERSONA), found by the SNILS
''' of patient reg_otkrepl.idp, and the unit of this clinic (reg_otkrepl.TVR_VIA_LPU) to attach
''' to. On OK its fields hold the chosen record: mcod its clinic, the rest what the new record
''' of this clinic takes.
''' </summary>
Public Class Prikrepl_fromreestr
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As New System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As New System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As New System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As New System.Windows.Forms.Button
    Friend WithEvents Button2 As New System.Windows.Forms.Button
    ''' <summary>
    ''' BindingSource1 holds the register rows filtered by SNILS, and its Current row is the record
    ''' that OK takes.
    ''' </summary>
    Friend WithEvents BindingSource1 As New System.Windows.Forms.BindingSource

    ''' <summary>
    ''' These public fields are the dialog's result. Only Button1_Click fills them, so they hold the
    ''' chosen record only after DialogResult.OK.
    ''' </summary>
    Public mcod, ss, N_mzsr1, FAM, IM, OT, w, ADRES, SERIA_DOC, N_DOC, C_DOC, VIDAN_DOC As String
    Public SERIA_OMS, N_OMS, KOD_MKB, PCOD_prikrepl, RABOTA, OBOSN, Standart1 As String
    Public N_NAPR As Long
    Public DATE_NAPR, DR, DOC_DATA As Date
    Public KOD_SMO, KOD_NOZOLOG, FED, MUN, Plan_lech As Integer

    Public Sub New()
        Label1.SetBounds(12, 8, 560, 20)
        Label1.Text = "Пациент в регистре:"
        DataGridView1.SetBounds(12, 30, 560, 150)
        DataGridView1.ReadOnly = True
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.MultiSelect = False
        DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        ' With generation off, the grid shows just the eight listed columns, each bound by
        ' DataPropertyName to the REG_PERSONA column of the same name.
        DataGridView1.AutoGenerateColumns = False
        For Each c In {"ID", "SS", "FAM", "IM", "OT", "DR", "MCOD", "STATUS"}
            DataGridView1.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn With {.DataPropertyName = c, .HeaderText = c, .Name = c})
        Next
        Label2.SetBounds(12, 188, 560, 20)
        Label2.Text = "Подразделение Вашего ЛПУ:"
        ComboBox1.SetBounds(12, 210, 560, 21)
        ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Button1.SetBounds(396, 242, 86, 25)
        Button1.Text = "Прикрепить"
        Button2.SetBounds(486, 242, 86, 25)
        Button2.Text = "Отмена"
        ' Only Cancel closes by itself. Button1 sets DialogResult in code after filling the
        ' fields, so OK with no matching record leaves the dialog open.
        Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AcceptButton = Button1
        Me.CancelButton = Button2
        Me.ClientSize = New System.Drawing.Size(584, 277)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Label1, DataGridView1, Label2, ComboBox1, Button1, Button2})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Прикрепление пациента к Вашему ЛПУ"
    End Sub

    Private Sub Prikrepl_fromreestr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The register is reloaded on every opening, so the grid shows its current state.
        reg_otkrepl.Persona.Clear()
        reg_otkrepl.Persona.Merge(reg_otkrepl.WebServicePERSONA.REGPERSONA_GET)
        Dim otkrepl = reg_otkrepl.OTKREPLPERSONA.REG_PERSONA.FindByID(reg_otkrepl.idp)
        BindingSource1.DataSource = reg_otkrepl.Persona.REG_PERSONA
        ' Apostrophes are doubled so a SNILS that contains one stays a single string literal in
        ' the filter. For example, O'1 becomes 'O''1'.
        BindingSource1.Filter = "SS = '" & Replace(otkrepl("SS").ToString, "'", "''") & "'"
        ' When several records share the SNILS, they are listed by ID, and the lowest ID is
        ' current at first.
        BindingSource1.Sort = "ID"
        DataGridView1.DataSource = BindingSource1
        ComboBox1.DataSource = reg_otkrepl.TVR_VIA_LPU.TLPU
        ComboBox1.DisplayMember = "TVRCOMPLEX"
        ComboBox1.ValueMember = "PCOD"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BindingSource1.Current Is Nothing Then Exit Sub
        Dim r As DataRow = CType(BindingSource1.Current, DataRowView).Row
        ' Pole turns DBNull into Nothing. String fields then get Nothing, numeric fields 0 and
        ' date fields Date.MinValue. For example, a null FED gives FED = 0.
        mcod = Pole(r, "MCOD") : ss = Pole(r, "SS") : N_NAPR = Pole(r, "N_NAPR") : DATE_NAPR = Pole(r, "DATE_NAPR")
        N_mzsr1 = Pole(r, "N_MZSR") : FAM = Pole(r, "FAM") : IM = Pole(r, "IM") : OT = Pole(r, "OT") : w = Pole(r, "W")
        DR = Pole(r, "DR") : ADRES = Pole(r, "ADRES") : SERIA_DOC = Pole(r, "SERIA_DOC") : N_DOC = Pole(r, "N_DOC")
        C_DOC = Pole(r, "C_DOC") : VIDAN_DOC = Pole(r, "VIDAN_DOC") : DOC_DATA = Pole(r, "DOC_DATA")
        SERIA_OMS = Pole(r, "SERIA_OMS") : N_OMS = Pole(r, "N_OMS") : KOD_SMO = Pole(r, "KOD_SMO") : KOD_MKB = Pole(r, "KOD_MKB")
        KOD_NOZOLOG = Pole(r, "KOD_NOZOLOG") : FED = Pole(r, "FED") : MUN = Pole(r, "MUN") : RABOTA = Pole(r, "RABOTA")
        OBOSN = Pole(r, "OBOSN") : Standart1 = Pole(r, "STANDART") : Plan_lech = Pole(r, "PLAN_LECH")
        ' This is the PCOD of the chosen unit of this clinic. It is Nothing if TLPU has no rows.
        PCOD_prikrepl = ComboBox1.SelectedValue
        ' Setting DialogResult on a modal form closes it, and the caller sees OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>The row's value, Nothing where it has none.</summary>
    Private Function Pole(ByVal r As DataRow, ByVal name As String) As Object
        Return If(r.IsNull(name), Nothing, r(name))
    End Function
End Class
