''' <summary>
''' The login: the program starts here (My.Application's Startup). OK only for a login and
''' password the DOPUSK service accepts today; a refusal is said and the form stays open.
''' </summary>
Public Class Vhod

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Dopusk.Proverka(TextBox1.Text, TextBox2.Text) Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            MsgBox("Доступ запрещен: неверный логин или пароль", MsgBoxStyle.Exclamation, "Допуск")
            TextBox2.Clear()
        End If
    End Sub

End Class
