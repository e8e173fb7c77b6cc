''' <summary>
''' Фильтр of the control results (Kontrol, ReestrRP_podrobno), used through its default instance:
''' by STATUS (checked = 1, filtr_tip 0 failed / 1 passed / 2 accepted by hand) and by clinic or
''' pharmacy (checkedLPUAU = 1, LPUAU 1 = ComboBox1's C_OGRN, 2 = ComboBox2's FO_OGRN, the value in
''' FiltrLPUAU). The callers fill the combos. OK applies, Abort resets the filter, Cancel leaves it.
''' </summary>
Public Class FILTRKONTROL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Callers read these after OK. The dialog is used through its default instance, so the values
    ''' stay between openings. A flag of 0 switches its filter off whatever the other values hold.
    ''' </summary>
    Public checked, filtr_tip, checkedLPUAU, LPUAU As Integer
    Public FiltrLPUAU As String

    Friend WithEvents CheckBox1 As New System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As New System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As New System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As New System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox2 As New System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton4 As New System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As New System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox1 As New System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As New System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each panel holds its own radio buttons, so they form two separate exclusive groups: a status
    ''' can be chosen independently of clinic or pharmacy.
    ''' </summary>
    Friend WithEvents Panel1 As New System.Windows.Forms.Panel
    Friend WithEvents Panel2 As New System.Windows.Forms.Panel
    Friend WithEvents Button1 As New System.Windows.Forms.Button
    Friend WithEvents Button2 As New System.Windows.Forms.Button
    Friend WithEvents Button3 As New System.Windows.Forms.Button

    Public Sub New()
        CheckBox1.SetBounds(12, 10, 300, 20)
        CheckBox1.Text = "По результату контроля"
        RadioButton1.SetBounds(0, 0, 300, 20)
        RadioButton1.Text = "Рецепты не прошедшие контроль"
        ' The defaults are "failed control" and "clinic", so OK without touching the radios gives
        ' filtr_tip 0 and LPUAU 1.
        RadioButton1.Checked = True
        RadioButton2.SetBounds(0, 22, 300, 20)
        RadioButton2.Text = "Рецепты прошедшие контроль"
        RadioButton3.SetBounds(0, 44, 300, 20)
        RadioButton3.Text = "Рецепты не прошедшие контроль, но принятые вручную"
        Panel1.SetBounds(30, 32, 340, 66)
        Panel1.Controls.AddRange(New System.Windows.Forms.Control() {RadioButton1, RadioButton2, RadioButton3})
        CheckBox2.SetBounds(12, 104, 300, 20)
        CheckBox2.Text = "По ЛПУ или аптеке"
        RadioButton4.SetBounds(0, 0, 70, 20)
        RadioButton4.Text = "ЛПУ"
        RadioButton4.Checked = True
        ComboBox1.SetBounds(75, 0, 265, 21)
        RadioButton5.SetBounds(0, 27, 70, 20)
        RadioButton5.Text = "Аптека"
        ComboBox2.SetBounds(75, 27, 265, 21)
        ' With DropDownList, only an item the caller put in the combo can be chosen, so
        ' SelectedValue comes from the caller's list and never from typed text.
        ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Panel2.SetBounds(30, 126, 340, 50)
        Panel2.Controls.AddRange(New System.Windows.Forms.Control() {RadioButton4, ComboBox1, RadioButton5, ComboBox2})
        Button1.SetBounds(110, 186, 80, 25)
        Button1.Text = "Применить"
        ' With DialogResult set on the buttons, a click closes the modal dialog with that result
        ' once the Click handler has run, so the fields below are set before ShowDialog returns.
        Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Button2.SetBounds(196, 186, 80, 25)
        Button2.Text = "Сбросить"
        Button2.DialogResult = System.Windows.Forms.DialogResult.Abort
        Button3.SetBounds(282, 186, 80, 25)
        Button3.Text = "Отмена"
        Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' Enter acts as a Button1 click and Esc as Button3, so Enter applies the filter and Esc
        ' changes nothing.
        Me.AcceptButton = Button1
        Me.CancelButton = Button3
        Me.ClientSize = New System.Drawing.Size(380, 222)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {CheckBox1, Panel1, CheckBox2, Panel2, Button1, Button2, Button3})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Фильтр"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        checked = If(CheckBox1.Checked, 1, 0)
        ' The radio buttons map to filtr_tip as follows: the second gives 1 (passed), the third
        ' gives 2 (accepted by hand), and otherwise it is 0 (failed), matching the STATUS values.
        filtr_tip = If(RadioButton2.Checked, 1, If(RadioButton3.Checked, 2, 0))
        checkedLPUAU = If(CheckBox2.Checked, 1, 0)
        LPUAU = If(RadioButton5.Checked, 2, 1)
        ' Only the combo of the chosen radio button is read. With "Аптека" chosen, FiltrLPUAU is
        ' ComboBox2's value and ComboBox1's selection is ignored.
        FiltrLPUAU = CStr(If(LPUAU = 1, ComboBox1.SelectedValue, ComboBox2.SelectedValue))
    End Sub

    ''' <summary>
    ''' Only the two flags and checkboxes are cleared. The radios, combos, filtr_tip and FiltrLPUAU
    ''' keep their old values but have no effect while the flags are 0.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        checked = 0
        checkedLPUAU = 0
    End Sub
End Class
