''' <summary>
''' The MDI main window. Each menu item opens its child form inside it and stays disabled while
''' the child is open; the child's FormClosed enables it again.
''' </summary>
Public Class Form1

    Private Sub КонтрольОтпущенныхРецептовToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles КонтрольОтпущенныхРецептовToolStripMenuItem.Click
        Dim fm As New Kontrol
        fm.MdiParent = Me
        fm.Show()
        КонтрольОтпущенныхРецептовToolStripMenuItem.Enabled = False
    End Sub

    Private Sub ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem.Click
        Dim fm As New Reestr
        fm.MdiParent = Me
        fm.Show()
        ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem.Enabled = False
    End Sub
End Class
