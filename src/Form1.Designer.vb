<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ПациентыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.РегистрТекущийToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.РегистрToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.РегистрToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ЛистУтвержденияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ОткрепленныеПациентыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.РецептыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.КонтрольОтпущенныхРецептовToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПациентыToolStripMenuItem, Me.РецептыToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'ПациентыToolStripMenuItem
        '
        Me.ПациентыToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.РегистрТекущийToolStripMenuItem, Me.РегистрToolStripMenuItem1, Me.РегистрToolStripMenuItem, Me.ЛистУтвержденияToolStripMenuItem, Me.ОткрепленныеПациентыToolStripMenuItem})
        Me.ПациентыToolStripMenuItem.Name = "ПациентыToolStripMenuItem"
        Me.ПациентыToolStripMenuItem.Text = "Пациенты"
        '
        'РегистрТекущийToolStripMenuItem
        '
        Me.РегистрТекущийToolStripMenuItem.Name = "РегистрТекущийToolStripMenuItem"
        Me.РегистрТекущийToolStripMenuItem.Text = "Регистр рабочий"
        '
        'РегистрToolStripMenuItem1
        '
        Me.РегистрToolStripMenuItem1.Name = "РегистрToolStripMenuItem1"
        Me.РегистрToolStripMenuItem1.Text = "Регистр МЗСР РФ"
        '
        'РегистрToolStripMenuItem
        '
        Me.РегистрToolStripMenuItem.Name = "РегистрToolStripMenuItem"
        Me.РегистрToolStripMenuItem.Text = "Регистр: планы лечения пациентов"
        '
        'ЛистУтвержденияToolStripMenuItem
        '
        Me.ЛистУтвержденияToolStripMenuItem.Name = "ЛистУтвержденияToolStripMenuItem"
        Me.ЛистУтвержденияToolStripMenuItem.Text = "Лист утверждения"
        '
        'ОткрепленныеПациентыToolStripMenuItem
        '
        Me.ОткрепленныеПациентыToolStripMenuItem.Name = "ОткрепленныеПациентыToolStripMenuItem"
        Me.ОткрепленныеПациентыToolStripMenuItem.Text = "Открепленные пациенты"
        '
        'РецептыToolStripMenuItem
        '
        Me.РецептыToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.КонтрольОтпущенныхРецептовToolStripMenuItem, Me.ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem})
        Me.РецептыToolStripMenuItem.Name = "РецептыToolStripMenuItem"
        Me.РецептыToolStripMenuItem.Text = "Рецепты"
        '
        'КонтрольОтпущенныхРецептовToolStripMenuItem
        '
        Me.КонтрольОтпущенныхРецептовToolStripMenuItem.Name = "КонтрольОтпущенныхРецептовToolStripMenuItem"
        Me.КонтрольОтпущенныхРецептовToolStripMenuItem.Text = "Контроль отпущенных рецептов"
        '
        'ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem
        '
        Me.ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem.Name = "ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem"
        Me.ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem.Text = "Обработанные реестры отпущенных рецептов"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Регистр пациентов"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ПациентыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents РегистрТекущийToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents РегистрToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents РегистрToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЛистУтвержденияToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОткрепленныеПациентыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents РецептыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents КонтрольОтпущенныхРецептовToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОбработанныеРеестрыОтпущенныхРецептовToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
