''' <summary>
''' The number and date of the pharmacy's register ("Номер и дата реестра фарморганизации"),
''' asked by Kontrol after the files are read; used through its default instance, so the values
''' stay for the next time.
''' </summary>
Public Class N_FO
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox1 As New System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As New System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As New DatePole
    Friend WithEvents Button1 As New System.Windows.Forms.Button
    Friend WithEvents Button2 As New System.Windows.Forms.Button

    Public Sub New()
        Label1.SetBounds(12, 15, 120, 20)
        Label1.Text = "Номер реестра:"
        MaskedTextBox1.SetBounds(140, 12, 120, 20)
        MaskedTextBox1.Mask = "9999999999"
        Label2.SetBounds(12, 43, 120, 20)
        Label2.Text = "Дата реестра:"
        DateTimePicker1.SetBounds(140, 40, 120, 20)
        DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Button1.SetBounds(94, 74, 80, 25)
        Button1.Text = "OK"
        Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Button2.SetBounds(180, 74, 80, 25)
        Button2.Text = "Отмена"
        Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AcceptButton = Button1
        Me.CancelButton = Button2
        Me.ClientSize = New System.Drawing.Size(272, 110)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Label1, MaskedTextBox1, Label2, DateTimePicker1, Button1, Button2})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Реестр фарморганизации"
    End Sub
End Class
