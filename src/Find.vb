''' <summary>
''' Поиск: the search dialog every register form opens with New Find. The typed value is left in
''' the Shared str_find, where the caller reads it after OK to look it up in the sorted column.
''' </summary>
Public Class Find
    Public Shared str_find As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        str_find = TextBox1.Text
    End Sub

End Class
