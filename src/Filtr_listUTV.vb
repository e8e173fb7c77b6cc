''' <summary>
''' Фильтр of the approval list (List_UTV): the specialist's surname in TextBox1. "Применить"
''' returns OK and the caller shows that specialist's approvals; "Снять фильтр" returns Abort and
''' the caller shows them all.
''' </summary>
Public Class Filtr_listUTV
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New System.Windows.Forms.Label
    Friend WithEvents TextBox1 As New System.Windows.Forms.TextBox
    Friend WithEvents Button1 As New System.Windows.Forms.Button
    Friend WithEvents Button2 As New System.Windows.Forms.Button

    Public Sub New()
        Label1.SetBounds(12, 12, 280, 20)
        Label1.Text = "Фамилия специалиста:"
        TextBox1.SetBounds(12, 34, 280, 20)
        TextBox1.MaxLength = 50
        Button1.SetBounds(96, 66, 96, 25)
        Button1.Text = "Применить"
        Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Button2.SetBounds(196, 66, 96, 25)
        Button2.Text = "Снять фильтр"
        Button2.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.AcceptButton = Button1
        Me.ClientSize = New System.Drawing.Size(304, 100)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Label1, TextBox1, Button1, Button2})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Фильтр"
    End Sub
End Class
