''' <summary>
''' Рецепт подробно: the card of one dispensed prescription, used through its default instance.
''' The caller fills the text boxes and DataSet1.Tables(0) with the prescription's drug lines
''' (NOMK_LS, C_PFS, TN, KO_ALL, SL_ALL), shown in DataGridView1.
''' </summary>
Public Class Recept_blank
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The boxes are not WithEvents because the card only displays what the caller writes into
    ''' them.
    ''' </summary>
    Friend TextBox1 As New TextBox, TextBox2 As New TextBox, TextBox3 As New TextBox, TextBox4 As New TextBox,
        TextBox6 As New TextBox, TextBox7 As New TextBox, TextBox8 As New TextBox, TextBox9 As New TextBox,
        TextBox10 As New TextBox, TextBox11 As New TextBox, TextBox12 As New TextBox, TextBox13 As New TextBox,
        TextBox14 As New TextBox, TextBox15 As New TextBox, TextBox16 As New TextBox, TextBox17 As New TextBox,
        TextBox18 As New TextBox, TextBox19 As New TextBox, TextBox20 As New TextBox, TextBox21 As New TextBox,
        TextBox22 As New TextBox, TextBox23 As New TextBox, TextBox24 As New TextBox, TextBox25 As New TextBox,
        TextBox26 As New TextBox, TextBox28 As New TextBox, TextBox29 As New TextBox
    Friend DataSet1 As New System.Data.DataSet("NewDataSet")
    Friend WithEvents DataGridView1 As New System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As New System.Windows.Forms.Button

    Public Sub New()
        Dim y As Integer = 8
        ' Each tuple holds a caption, its box and a column flag, and the list order is the layout
        ' order. Empty captions give an unlabelled box that continues the line above.
        For Each line In {Tuple.Create("МО", TextBox1, 0), Tuple.Create("ЛПУ", TextBox2, 0), Tuple.Create("ОГРН ЛПУ", TextBox3, 0),
                Tuple.Create("Код ЛПУ", TextBox4, 1), Tuple.Create("Код врача", TextBox25, 0),
                Tuple.Create("Серия и номер рецепта", TextBox6, 0), Tuple.Create("Дата выписки", TextBox7, 1),
                Tuple.Create("Категория льготы", TextBox8, 0), Tuple.Create("Источник финансирования", TextBox10, 1),
                Tuple.Create("Процент оплаты", TextBox11, 0), Tuple.Create("Диагноз", TextBox9, 1), Tuple.Create("", TextBox24, 0),
                Tuple.Create("СНИЛС", TextBox16, 0), Tuple.Create("Полис", TextBox17, 1),
                Tuple.Create("Фамилия", TextBox12, 0), Tuple.Create("Имя", TextBox14, 0), Tuple.Create("Отчество", TextBox13, 0),
                Tuple.Create("Дата рождения", TextBox15, 1), Tuple.Create("Дата обращения", TextBox29, 0),
                Tuple.Create("Дата отпуска", TextBox28, 1), Tuple.Create("Аптека", TextBox26, 0),
                Tuple.Create("Ошибка", TextBox21, 1), Tuple.Create("", TextBox18, 0),
                Tuple.Create("Ошибка", TextBox22, 1), Tuple.Create("", TextBox19, 0),
                Tuple.Create("Ошибка", TextBox23, 1), Tuple.Create("", TextBox20, 0)}
            ' Item3 = 1 puts the pair in the right column beside the previous one.
            Dim x As Integer = If(line.Item3 = 1, 430, 12)
            ' Going back 26 undoes the previous step's increment, so a right-column pair lands on
            ' the same row as the pair before it. For example, ОГРН ЛПУ is at y = 60, Код ЛПУ goes
            ' back to 60, and y then moves on to 86.
            If line.Item3 = 1 Then y -= 26
            Dim label As New Label With {.Text = line.Item1}
            label.SetBounds(x, y + 3, 150, 20)
            ' Left boxes run from 167 to 417, clear of the right column at 430. Right boxes run
            ' from 585 to 785, inside the 797-wide client area.
            line.Item2.SetBounds(x + 155, y, If(line.Item3 = 1, 200, 250), 20)
            line.Item2.ReadOnly = True
            Me.Controls.AddRange(New Control() {label, line.Item2})
            y += 26
        Next
        ' The caller fills this table. Its column names and types (Decimal, with TN as String) are
        ' what the rows it adds must match.
        Dim lines = DataSet1.Tables.Add("Table1")
        lines.Columns.Add("NOMK_LS", GetType(Decimal))
        lines.Columns.Add("C_PFS", GetType(Decimal))
        lines.Columns.Add("TN", GetType(String))
        lines.Columns.Add("KO_ALL", GetType(Decimal))
        lines.Columns.Add("SL_ALL", GetType(Decimal))
        ' The grid starts under the last row. Seventeen rows begin in the left column, so y ends
        ' at 8 + 17 * 26 = 450 and the client height is 640.
        DataGridView1.SetBounds(12, y + 4, 773, 140)
        DataGridView1.ReadOnly = True
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.DataSource = lines
        Button1.SetBounds(705, y + 154, 80, 25)
        Button1.Text = "Закрыть"
        Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.AcceptButton = Button1
        ' One button serves as both Accept and Cancel, so Enter and Esc both close the card.
        Me.CancelButton = Button1
        Me.Controls.AddRange(New Control() {DataGridView1, Button1})
        Me.ClientSize = New System.Drawing.Size(797, y + 190)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Рецепт подробно"
    End Sub
End Class
