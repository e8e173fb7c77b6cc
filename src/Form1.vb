''' <summary>
''' The MDI main window. Each menu item opens its child form inside it and stays disabled while
''' the child is open; the child's FormClosed enables it again.
''' </summary>
Public Class Form1

    Private Sub РегистрToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles РегистрToolStripMenuItem.Click
        ' Assigning MdiParent before Show makes the child open inside this window rather than as a
        ' separate top-level form; WinForms throws if this form is not an MDI container.
        LECHENIE.MdiParent = Me
        ' Uses the object named LECHENIE directly instead of constructing one, as the
        ' PERSONA_MZSR, List_UTV and reg_otkrepl handlers also do.
        LECHENIE.Show()
        РегистрToolStripMenuItem.Enabled = False
    End Sub

    Private Sub РегистрToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles РегистрToolStripMenuItem1.Click
        PERSONA_MZSR.MdiParent = Me
        PERSONA_MZSR.Show()
        РегистрToolStripMenuItem1.Enabled = False
    End Sub

    Private Sub ЛистУтвержденияToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЛистУтвержденияToolStripMenuItem.Click
        List_UTV.MdiParent = Me
        List_UTV.Show()
        ЛистУтвержденияToolStripMenuItem.Enabled = False
    End Sub

    Private Sub КонтрольОтпущенныхРецептовToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles КонтрольОтпущенныхРецептовToolStripMenuItem.Click
        ' A new Kontrol is built on every click, so disabling the menu item below is what stops a
        ' second copy from opening alongside the first.
        Dim fm As New Kontrol
        fm.MdiParent = Me
        fm.Show()
        КонтрольОтпущенныхРецептовToolStripMenuItem.Enabled = False
    End Sub

    Private Sub ОткрепленныеПациентыToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОткрепленныеПациентыToolStripMenuItem.Click
        reg_otkrepl.MdiParent = Me
        reg_otkrepl.Show()
        ОткрепленныеПациентыToolStripMenuItem.Enabled = False
    End Sub

    Private Sub РегистрТекущийToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles РегистрТекущийToolStripMenuItem.Click
        ' Form2, like Reestr, also gets a fresh instance per click, leaving the item's Enabled
        ' flag as the only guard against duplicate windows.
        Dim fm2 As Form2 = New Form2()
        fm2.MdiParent = Me
        fm2.Show()
        РегистрТекущийToolStripMenuItem.Enabled = False
    End Sub

    Private Sub ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem.Click
        Dim fm As New Reestr
        fm.MdiParent = Me
        fm.Show()
        ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem.Enabled = False
    End Sub
End Class
