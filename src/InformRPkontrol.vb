''' <summary>
''' Результаты контроля: the figures of a controlled register that the caller fills in
''' TextBox1..TextBox14 before ShowDialog.
''' </summary>
Public Class InformRPkontrol
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The caller fills these Friend text boxes before ShowDialog. Their numbers do not follow the
    ''' order on screen, which the list below sets.
    ''' </summary>
    Friend TextBox1 As New TextBox, TextBox2 As New TextBox, TextBox3 As New TextBox, TextBox4 As New TextBox,
        TextBox5 As New TextBox, TextBox6 As New TextBox, TextBox7 As New TextBox, TextBox8 As New TextBox,
        TextBox9 As New TextBox, TextBox10 As New TextBox, TextBox11 As New TextBox, TextBox12 As New TextBox,
        TextBox13 As New TextBox, TextBox14 As New TextBox
    Friend WithEvents Button1 As New System.Windows.Forms.Button

    Public Sub New()
        Dim y As Integer = 12
        ' Each pair is a caption and the box beside it. The order here is the order of the rows on
        ' screen: TextBox11, the register type, is the third row.
        For Each line In {Tuple.Create("Номер реестра", TextBox1), Tuple.Create("Дата реестра", TextBox2),
                Tuple.Create("Тип реестра", TextBox11), Tuple.Create("Всего строк реестра", TextBox3),
                Tuple.Create("Всего рецептов", TextBox10), Tuple.Create("Всего пациентов", TextBox12),
                Tuple.Create("Сумма по реестру", TextBox9), Tuple.Create("Рецептов прошедших контроль", TextBox6),
                Tuple.Create("Сумма прошедших контроль", TextBox5), Tuple.Create("Рецептов не прошедших контроль", TextBox8),
                Tuple.Create("Сумма не прошедших контроль", TextBox7), Tuple.Create("Рецептов принятых вручную", TextBox13),
                Tuple.Create("Сумма принятых вручную", TextBox4), Tuple.Create("Доля принятой суммы", TextBox14)}
            ' The label is placed 3 pixels lower than its box so the caption lines up with the
            ' box's text.
            Dim label As New Label With {.Text = line.Item1}
            label.SetBounds(12, y + 3, 230, 20)
            line.Item2.SetBounds(250, y, 150, 20)
            ' ReadOnly keeps the figures selectable for copying while stopping the user from
            ' editing them.
            line.Item2.ReadOnly = True
            Me.Controls.AddRange(New Control() {label, line.Item2})
            ' Rows are 26 pixels apart, so after 14 rows y is 12 + 14 × 26 = 376.
            y += 26
        Next
        ' The button sits 6 pixels below the last row, at 382. The client height of 376 + 42 = 418
        ' leaves room for its 25 pixels plus a margin.
        Button1.SetBounds(320, y + 6, 80, 25)
        Button1.Text = "OK"
        Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.AcceptButton = Button1
        ' Esc also maps to Button1, so every way of closing the dialog returns OK.
        Me.CancelButton = Button1
        Me.Controls.Add(Button1)
        Me.ClientSize = New System.Drawing.Size(412, y + 42)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Результаты контроля"
    End Sub
End Class
