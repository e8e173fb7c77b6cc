' Test helper: answers the modal dialogs a job opens (MsgBox and the program's own dialogs), the
' way a user would, and keeps the texts the message boxes said; and the helpers the test classes
' share: Form1, opening a window from its menu and closing it, IDs, the replies to Find, to a report
' window and to a file dialog.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Dialogs

    ''' <summary>
    ''' Runs act. Each modal form it opens gets the next reply: a DialogResult closes it with that
    ''' result; an Action(Of Form) fills and closes it. With no reply left, OK. Returns what the
    ''' message boxes said, one per line.
    ''' </summary>
    Public Function Answer(act As Action, ParamArray replies As Object()) As String
        Dim said As New Text.StringBuilder
        Dim queue As New Queue(Of Object)(replies)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Not f.Modal OrElse Not f.Visible OrElse answered.Contains(f) Then Continue For
                    answered.Add(f)
                    Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If text IsNot Nothing Then said.AppendLine(CStr(text.GetValue(f)))
                    Dim reply = If(queue.Count > 0, queue.Dequeue(), DialogResult.OK)
                    If TypeOf reply Is DialogResult Then
                        f.DialogResult = CType(reply, DialogResult)
                    Else
                        CType(reply, Action(Of Form))(f)
                    End If
                    Exit For
                Next
            End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
        Return said.ToString()
    End Function

    ''' <summary>Points the program at the stub server of tests/run (REGISTR_URL, else the setting).</summary>
    Public Sub UseTestServer()
        REGISTR.Dopusk.URL = If(Environment.GetEnvironmentVariable("REGISTR_URL"), REGISTR.Dopusk.URL)
    End Sub

    ''' <summary>Signs in as a seeded user (password = login), as the login form does.</summary>
    Public Sub SignIn(login As String)
        UseTestServer()
        Assert.True(REGISTR.Dopusk.Proverka(login, login))
    End Sub

    ''' <summary>Form1, the program's main window (its default instance).</summary>
    Public ReadOnly Property Glavnaya As REGISTR.Form1
        Get
            Return REGISTR.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>
    ''' Shows Form1, clicks its menu item punkt and returns the one open form of type T. Given
    ''' replies, the click goes through Answer with them, and the messages must say nothing.
    ''' </summary>
    Public Function Otkryt(Of T As Form)(punkt As ToolStripMenuItem, ParamArray otvety As Object()) As T
        Glavnaya.Show()
        If otvety.Length = 0 Then
            punkt.PerformClick()
        Else
            Assert.Equal("", Answer(Sub() punkt.PerformClick(), otvety))
        End If
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>Presses the window's exit button and closes Form1.</summary>
    Public Sub Zakryt(vyhod As Button)
        vyhod.PerformClick()
        Glavnaya.Close()
    End Sub

    ''' <summary>Closes every open form of type T.</summary>
    Public Sub ZakrytVse(Of T As Form)()
        For Each f In Application.OpenForms.OfType(Of T)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>The IDs of the rows the binding source shows, in ascending order.</summary>
    Public Function Ids(istochnik As BindingSource) As Long()
        Return istochnik.Cast(Of DataRowView)().Select(Function(r) CLng(r("ID"))).OrderBy(Function(i) i).ToArray()
    End Function

    ''' <summary>The reply to the Find dialog: types znach and presses "Найти".</summary>
    Public Function Iskat(znach As String) As Action(Of Form)
        Return Sub(f)
                   CType(f, REGISTR.Find).TextBox1.Text = znach
                   CType(f, REGISTR.Find).Button1.PerformClick()
               End Sub
    End Function

    ''' <summary>Runs act and returns the text of the report window it opens (after its caption and ": " where sZagolovkom).</summary>
    Public Function Otchet(act As Action, Optional sZagolovkom As Boolean = False) As String
        Dim text As String = Nothing
        Answer(act, New Action(Of Form)(Sub(f)
                                            text = If(sZagolovkom, f.Text & ": ", "") & f.Controls.OfType(Of TextBox)().Single().Text
                                            f.DialogResult = DialogResult.Cancel
                                        End Sub))
        Return text
    End Function

    ''' <summary>The reply to an open or save file dialog: types this file and clicks, as a user does.</summary>
    Public Function Fail(put As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of ComboBox)().Single(Function(b) b.DropDownStyle <> ComboBoxStyle.DropDownList).Text = put
                   f.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub
    End Function
End Module
