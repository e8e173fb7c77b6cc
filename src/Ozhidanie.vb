''' <summary>
''' The "please wait" dialog that a form shows modally while its BackgroundWorker loads or checks
''' data; the worker's completion closes it, and Cancel ("Отмена") ends it with
''' DialogResult.Cancel so the caller can stop the worker. Pogodite, zagruzka and
''' provnull_regpersona are its three uses.
''' </summary>
Public Class Ozhidanie
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As New System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As New System.Windows.Forms.Button

    Public Sub New()
        Label1.SetBounds(12, 12, 280, 20)
        Label1.Text = "Подождите, идет обработка данных..."
        ProgressBar1.SetBounds(12, 36, 280, 18)
        ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Button1.SetBounds(212, 62, 80, 25)
        Button1.Text = "Отмена"
        Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton = Button1
        Me.ClientSize = New System.Drawing.Size(304, 96)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Label1, ProgressBar1, Button1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ControlBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Подождите"
    End Sub
End Class

''' <summary>Wait dialog of List_UTV, reg_otkrepl and PERSONA_MZSR's dBase export.</summary>
Public Class Pogodite
    Inherits Ozhidanie
End Class

''' <summary>Wait dialog of PERSONA_MZSR's loads.</summary>
Public Class zagruzka
    Inherits Ozhidanie
End Class

''' <summary>Wait dialog of Form2's check of the required fields.</summary>
Public Class provnull_regpersona
    Inherits Ozhidanie
End Class
