''' <summary>
''' The MDI main window. Each menu item opens its child form inside it and stays disabled while
''' the child is open; the child's FormClosed enables it again.
''' </summary>
Public Class Form1


    Private Sub РегистрToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles РегистрToolStripMenuItem.Click
        LECHENIE.MdiParent = Me
        LECHENIE.Show()
        РегистрToolStripMenuItem.Enabled = False
    End Sub
End Class
