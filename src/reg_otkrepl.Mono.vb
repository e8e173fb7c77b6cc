' Mono's DataGridView shows empty cells once the BindingSource it is bound to gets another list,
' as Load gives it; binding the grid again when the form appears makes it read the new list.
Partial Class reg_otkrepl
    Private Sub reg_otkrepl_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        DataGridView1.DataSource = Nothing
        DataGridView1.DataSource = BindingSource1
    End Sub
End Class
