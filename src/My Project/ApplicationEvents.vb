Namespace My

    Partial Friend Class MyApplication

        ''' <summary>The program starts at the login; leaving it ends the program before Form1.</summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            e.Cancel = (New Vhod).ShowDialog() <> System.Windows.Forms.DialogResult.OK
        End Sub
    End Class
End Namespace
