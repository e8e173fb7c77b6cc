''' <summary>
''' "Направление на включение в регистр": the referral a clinic enters for a new patient of the
''' working register. Form2 (ToolStripButton1) opens it with New, reads its fields after OK and
''' drops the new row on Cancel. The next referral number is proposed from Form2.N_Napr_end.
''' </summary>
Public Class Napr_vkl
    Inherits System.Windows.Forms.Form

    Friend WithEvents MaskedTextBox1 As New System.Windows.Forms.MaskedTextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker = New DatePole
    ''' <summary>
    ''' The field is typed as DateTimePicker but built as a DatePole, so the form reaches it only
    ''' through DateTimePicker members such as Format.
    ''' </summary>
    Friend WithEvents TextBox1 As New System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As New System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As New System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As New System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker = New DatePole
    Friend WithEvents MaskedTextBox2 As New System.Windows.Forms.MaskedTextBox
    Friend WithEvents ComboBox3 As New System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4 As New System.Windows.Forms.TextBox
    Friend WithEvents MaskedTextBox3 As New System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox6 As New System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker = New DatePole
    Friend WithEvents TextBox7 As New System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As New System.Windows.Forms.TextBox
    Friend WithEvents ComboBox5 As New System.Windows.Forms.ComboBox
    Friend WithEvents TextBox10 As New System.Windows.Forms.TextBox
    Friend WithEvents MaskedTextBox4 As New System.Windows.Forms.MaskedTextBox
    Friend WithEvents ComboBox6 As New System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As New System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As New System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton1 As New System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As New System.Windows.Forms.RadioButton
    Friend WithEvents RichTextBox1 As New System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As New System.Windows.Forms.Button
    Friend WithEvents Button2 As New System.Windows.Forms.Button

    ''' <summary>
    ''' These proxies and datasets are Shared. Every open Napr_vkl uses the same ones, and each Load
    ''' clears and refills them.
    ''' </summary>
    Public Shared WebServiceSMO As New localhost10.SMO
    Public Shared WebServiceNOZOLOG As New localhost6.NOZOLOG
    Public Shared SMO As New localhost10.SMO1
    Public Shared NOZOLOG As New localhost6.NOZOLOG1

    Public Sub New()
        ' y is the top of the current row. It grows by 26 only after a control is placed, so a
        ' caption and the control that follows it share one row. For example, the first pair sits
        ' at y = 10 and the second at 36.
        Dim y As Integer = 10
        ' The array must alternate caption, then control, because a label is placed at the current
        ' y before its control advances it. With 21 controls the loop ends at y = 10 + 21 * 26 =
        ' 556.
        For Each pole In New Object() {
                "№ направления", MaskedTextBox1, "Дата направления", DateTimePicker1,
                "Фамилия", TextBox1, "Имя", TextBox2, "Отчество", TextBox3, "Пол", ComboBox1,
                "Дата рождения", DateTimePicker2, "СНИЛС", MaskedTextBox2, "Вид документа", ComboBox3,
                "Серия документа", TextBox4, "Номер документа", MaskedTextBox3, "Кем выдан", TextBox6,
                "Дата выдачи", DateTimePicker3, "Адрес", TextBox7, "Место работы", TextBox8,
                "Страховая организация", ComboBox5, "Серия полиса ОМС", TextBox10, "Номер полиса ОМС", MaskedTextBox4,
                "Нозология", ComboBox6, "Диагноз (МКБ-10)", ComboBox7, "Подразделение ЛПУ", ComboBox9}
            If TypeOf pole Is String Then
                Dim Label As New System.Windows.Forms.Label
                ' The label's extra 3 pixels line its text up with the 20-pixel control beside it.
                Label.SetBounds(10, y + 3, 160, 20)
                Label.Text = pole
                Me.Controls.Add(Label)
            Else
                CType(pole, System.Windows.Forms.Control).SetBounds(175, y, 330, 20)
                Me.Controls.Add(pole)
                y = y + 26
            End If
        Next
        ' DropDownList lets the user pick only listed items, so SelectedValue always comes from
        ' the bound table or ComboBox1's fixed list.
        For Each spisok In {ComboBox1, ComboBox3, ComboBox5, ComboBox6, ComboBox7, ComboBox9}
            spisok.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Next
        For Each Data_pole In {DateTimePicker1, DateTimePicker2, DateTimePicker3}
            Data_pole.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Next
        ComboBox1.Items.AddRange(New Object() {"М", "Ж"})
        ' The two radio buttons share the form as their container, so checking one unchecks the
        ' other. Federal is the preselected choice.
        RadioButton1.SetBounds(175, y, 160, 20)
        RadioButton1.Text = "Федеральный"
        RadioButton1.Checked = True
        RadioButton2.SetBounds(340, y, 160, 20)
        RadioButton2.Text = "Региональный"
        Dim Obosn As New System.Windows.Forms.Label
        Obosn.SetBounds(10, y + 26, 160, 20)
        Obosn.Text = "Обоснование"
        ' The justification box spans y+26 to y+86. The buttons sit at y+96 and end at y+121, and
        ' the client height y+131 leaves a 10-pixel margin. With y = 556 that is 687.
        RichTextBox1.SetBounds(175, y + 26, 330, 60)
        Button1.SetBounds(345, y + 96, 75, 25)
        Button1.Text = "OK"
        ' Giving the buttons a DialogResult closes the modal dialog with that result without a
        ' click handler. The caller reads the fields afterwards.
        Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Button2.SetBounds(430, y + 96, 75, 25)
        Button2.Text = "Отмена"
        Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AcceptButton = Button1
        Me.CancelButton = Button2
        Me.Controls.AddRange(New System.Windows.Forms.Control() {RadioButton1, RadioButton2, Obosn, RichTextBox1, Button1, Button2})
        Me.ClientSize = New System.Drawing.Size(515, y + 131)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Направление на включение в регистр"
    End Sub

    Private Sub Napr_vkl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebServiceSMO.Credentials = System.Net.CredentialCache.DefaultCredentials
        ' Each Url is set from Dopusk.URL before the first call, so the calls below go to that
        ' server.
        WebServiceSMO.Url = Dopusk.URL + "SMO.asmx"
        WebServiceNOZOLOG.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceNOZOLOG.Url = Dopusk.URL + "NOZOLOG.asmx"
        ' Clear before Merge keeps a reopened form from piling the service's rows onto those of
        ' the previous load.
        SMO.Clear()
        SMO.Merge(WebServiceSMO.CallSMO())
        NOZOLOG.Clear()
        NOZOLOG.Merge(WebServiceNOZOLOG.CallNOZOLOG())

        ' The proposed number is one past Form2.N_Napr_end, and the user can overwrite it.
        MaskedTextBox1.Text = Form2.N_Napr_end + 1
        ComboBox3.DataSource = Dopusk.DOC.DOC
        ComboBox3.DisplayMember = "NAME"
        ComboBox3.ValueMember = "KOD"
        ComboBox5.DataSource = SMO.SMO
        ComboBox5.DisplayMember = "NAME"
        ComboBox5.ValueMember = "KOD_SMO"
        ComboBox9.DataSource = Form2.TVR_VIA_LPU.TLPU
        ComboBox9.DisplayMember = "TVRCOMPLEX"
        ComboBox9.ValueMember = "PCOD"
        ' For ComboBox7 and ComboBox6 the members are set before DataSource, so binding happens
        ' once with ValueMember already known. Otherwise the SelectedIndexChanged that binding
        ' raises would see a row object instead of KOD_NOZOLOG.
        ComboBox7.DisplayMember = "KOD_MKB"
        ComboBox7.ValueMember = "KOD_MKB"
        ' ComboBox7 is bound to the same table that ComboBox6's handler refills, so its list
        ' follows the chosen nosology without rebinding.
        ComboBox7.DataSource = Form2.MKB_VIA_NOZOLOG.SPR_MKB
        ComboBox6.DisplayMember = "NAME_NOZOLOG"
        ComboBox6.ValueMember = "KOD_NOZOLOG"
        ComboBox6.DataSource = NOZOLOG.NOZOLOG
    End Sub

    ''' <summary>The diagnoses offered are those of the chosen nosology.</summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        ' SelectedValue is Nothing while the list is empty or not yet bound. The refill then waits
        ' for a real choice.
        If ComboBox6.SelectedValue Is Nothing Then Exit Sub
        ' The diagnosis table lives in Form2 and is replaced in place, so Form2 also sees only the
        ' diagnoses of the last chosen nosology.
        Form2.MKB_VIA_NOZOLOG.Clear()
        Form2.MKB_VIA_NOZOLOG.Merge(Form2.WebServiceMKB.MKB_VIANOZOLOG(ComboBox6.SelectedValue.ToString))
    End Sub
End Class
