''' <summary>
''' "Подробно": the details of one patient, every field of the patient's row as "Реквизит" and
''' "Значение", and below, where the row has one, its change history. Podrobno, Podrobno_MZSR and
''' Podrobno_OTKREPL show it for the patient chosen in their registers.
''' </summary>
Public Class PodrobnoPacienta
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As New System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As New System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As New System.Windows.Forms.Button

    Public Sub New()
        For Each grid In {DataGridView1, DataGridView2}
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Next
        DataGridView1.SetBounds(8, 8, 584, 400)
        DataGridView1.Columns.Add("Rekvizit", "Реквизит")
        DataGridView1.Columns.Add("Znachenie", "Значение")
        DataGridView2.SetBounds(8, 416, 584, 140)
        Button1.SetBounds(512, 564, 80, 25)
        Button1.Text = "Закрыть"
        Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton = Button1
        Me.ClientSize = New System.Drawing.Size(600, 597)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {DataGridView1, DataGridView2, Button1})
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Подробно"
    End Sub

    ''' <summary>Shows the fields of row and, when given, the rows of its history.</summary>
    Protected Sub Pokazat(ByVal row As DataRow, Optional ByVal history As DataRow() = Nothing)
        DataGridView1.Rows.Clear()
        If row Is Nothing Then Exit Sub
        For Each column As DataColumn In row.Table.Columns
            DataGridView1.Rows.Add(If(column.Caption, column.ColumnName), Convert.ToString(row(column)))
        Next
        DataGridView2.Visible = history IsNot Nothing
        DataGridView2.DataSource = If(history IsNot Nothing AndAlso history.Length > 0, history.CopyToDataTable(), Nothing)
    End Sub
End Class
