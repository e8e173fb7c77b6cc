''' <summary>
''' The date field of the program's dialogs (N_FO, Napr_vkl): a DateTimePicker whose Text is its
''' date also after the dialog has closed, when the callers read it (Mono's DateTimePicker gives ""
''' once its window is gone).
''' </summary>
Public Class DatePole
    Inherits System.Windows.Forms.DateTimePicker

    Public Overrides Property Text() As String
        Get
            Return Value.ToShortDateString()
        End Get
        Set(ByVal value As String)
            MyBase.Text = value
        End Set
    End Property
End Class
