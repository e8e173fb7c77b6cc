''' <summary>
''' "Фильтр" of the register forms (LECHENIE's Filtr_LECHENIE, PERSONA_MZSR's Filtr_MZSR): the
''' patient's surname, sex and ICD-10 code. OK ("Применить") leaves in w_filtr the RowFilter
''' condition over REG_PERSONA's columns ("" when nothing is set) and in w_filtr_vis_1 and
''' w_filtr_vis_2 its captions; Abort ("Сбросить") empties all three; Cancel changes nothing.
''' </summary>
Public Class FiltrRegistra
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is the RowFilter condition a caller applies to its view. It stays unchanged on Cancel,
    ''' because no handler runs for Button3.
    ''' </summary>
    Public w_filtr As String
    Public w_filtr_vis_1 As String
    Public w_filtr_vis_2 As String

    Friend WithEvents Label1 As New System.Windows.Forms.Label
    Friend WithEvents Label2 As New System.Windows.Forms.Label
    Friend WithEvents Label3 As New System.Windows.Forms.Label
    Friend WithEvents TextBox1 As New System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As New System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As New System.Windows.Forms.TextBox
    Friend WithEvents Button1 As New System.Windows.Forms.Button
    Friend WithEvents Button2 As New System.Windows.Forms.Button
    Friend WithEvents Button3 As New System.Windows.Forms.Button

    Public Sub New()
        Label1.SetBounds(12, 15, 100, 20)
        Label1.Text = "Фамилия:"
        TextBox1.SetBounds(120, 12, 200, 20)
        Label2.SetBounds(12, 41, 100, 20)
        Label2.Text = "Пол:"
        ComboBox1.SetBounds(120, 38, 60, 20)
        ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox1.Items.AddRange(New Object() {"", "М", "Ж"})
        Label3.SetBounds(12, 67, 100, 20)
        Label3.Text = "Код МКБ-10:"
        TextBox2.SetBounds(120, 64, 100, 20)
        Button1.SetBounds(68, 100, 80, 25)
        Button1.Text = "Применить"
        Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Button2.SetBounds(154, 100, 80, 25)
        Button2.Text = "Сбросить"
        Button2.DialogResult = System.Windows.Forms.DialogResult.Abort
        Button3.SetBounds(240, 100, 80, 25)
        Button3.Text = "Отмена"
        Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AcceptButton = Button1
        Me.CancelButton = Button3
        Me.ClientSize = New System.Drawing.Size(332, 137)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Label1, TextBox1, Label2, ComboBox1, Label3, TextBox2, Button1, Button2, Button3})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Фильтр"
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Conditions are collected only for the fields that were filled in and then joined. An
        ' empty form gives an empty list and w_filtr "".
        Dim uslovie As New List(Of String)
        w_filtr_vis_1 = ""
        w_filtr_vis_2 = ""
        If Trim(TextBox1.Text) <> "" Then
            ' Prefix match with the trailing '*' wildcard. Quotes are doubled so the literal stays
            ' valid: a surname entered as O'Brien gives FAM LIKE 'O''Brien*'.
            uslovie.Add("FAM LIKE '" & Replace(Trim(TextBox1.Text), "'", "''") & "*'")
            w_filtr_vis_1 = "Фамилия: " & Trim(TextBox1.Text) & "* "
        End If
        ' The blank first item means any sex. The list holds only "М" and "Ж", so the value goes
        ' in unescaped.
        If ComboBox1.Text <> "" Then
            uslovie.Add("W = '" & ComboBox1.Text & "'")
            w_filtr_vis_1 = w_filtr_vis_1 & "Пол: " & ComboBox1.Text
        End If
        If Trim(TextBox2.Text) <> "" Then
            ' Prefix match on the code as well: "J45" selects J45, J45.0, J45.9 and the like.
            uslovie.Add("KOD_MKB LIKE '" & Replace(Trim(TextBox2.Text), "'", "''") & "*'")
            w_filtr_vis_2 = "Код МКБ-10: " & Trim(TextBox2.Text) & "*"
        End If
        ' Example: surname "Иванов" and sex "М" with no code give "FAM LIKE 'Иванов*' and W =
        ' 'М'". w_filtr_vis_1 then holds "Фамилия: Иванов* Пол: М", and w_filtr_vis_2 stays "".
        w_filtr = String.Join(" and ", uslovie)
    End Sub

    ''' <summary>
    ''' Reset clears both the inputs and the outputs, so a caller that applies w_filtr after Abort
    ''' shows every row.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = ""
        ComboBox1.Text = ""
        TextBox2.Text = ""
        w_filtr = ""
        w_filtr_vis_1 = ""
        w_filtr_vis_2 = ""
    End Sub
End Class

''' <summary>LECHENIE's filter dialog.</summary>
Public Class Filtr_LECHENIE
    Inherits FiltrRegistra
End Class

''' <summary>PERSONA_MZSR's filter dialog.</summary>
Public Class Filtr_MZSR
    Inherits FiltrRegistra
End Class
