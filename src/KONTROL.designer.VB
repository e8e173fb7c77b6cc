Partial Public Class Kontrol
    Inherits System.Windows.Forms.Form

    'Требуется для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Public SP_TOV As localhost19.SP_TOV1 = New localhost19.SP_TOV1
    Public ERROR_RP As localhost18.ERROR1 = New localhost18.ERROR1
    Public APT_RP As localhost18.APT_RP1 = New localhost18.APT_RP1

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
