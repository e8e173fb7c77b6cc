''' <summary>
''' The MDI main window. Each menu item opens its child form inside it and stays disabled while
''' the child is open; the child's FormClosed enables it again.
''' </summary>
Public Class Form1

    Private Sub РегистрТекущийToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles РегистрТекущийToolStripMenuItem.Click
        Dim fm2 As Form2 = New Form2()
        fm2.MdiParent = Me
        fm2.Show()
        РегистрТекущийToolStripMenuItem.Enabled = False
    End Sub
End Class
