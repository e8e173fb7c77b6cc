' Test helper: answers the modal dialogs a job opens (MsgBox and the program's own dialogs), the
' way a user would, and keeps the texts the message boxes said.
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
End Module
