''' <summary>
''' The list of processed registers of dispensed prescriptions ("Обработанные реестры отпущенных
''' рецептов"), opened from Form1's menu and from Kontrol's Button5. Only what Kontrol needs so far:
''' the form itself, which gives the menu item back when it closes.
''' </summary>
Public Class Reestr
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Text = "Обработанные реестры отпущенных рецептов"
    End Sub

    Private Sub Reestr_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem.Enabled = True
    End Sub
End Class
