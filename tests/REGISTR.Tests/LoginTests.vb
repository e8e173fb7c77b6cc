' The start: Vhod (the login form) and Dopusk (the session) against the stub server.
Public Class LoginTests

    Public Sub New()
        ' The constructor runs before each test, pointing it at the test server. These tests drive
        ' Vhod directly instead of calling SignIn.
        UseTestServer()
    End Sub

    <Fact>
    Public Sub SeededUserGetsInWithTheSessionFilled()
        Dim login As New REGISTR.Vhod
        login.Show()
        login.TextBox1.Text = "lpu"
        login.TextBox2.Text = "lpu"
        login.Button1.PerformClick()
        ' A good login closes with OK and fills Dopusk's Shared session data: category, clinic, MO
        ' and the lookup tables.
        Assert.Equal(DialogResult.OK, login.DialogResult)
        Assert.Equal(3, REGISTR.Dopusk.KAT)
        Assert.Equal("10001", REGISTR.Dopusk.MCOD)
        Assert.Equal(1, REGISTR.Dopusk.MO)
        Assert.True(REGISTR.Dopusk.TLPU.TLPU.Count > 0)
        Assert.Equal("Краснодарский край", REGISTR.Dopusk.RF.RF(0).NAIMRF)
        Assert.True(REGISTR.Dopusk.MO_DS.MO.Count > 0)
        Assert.True(REGISTR.Dopusk.DOC.DOC.Count > 0)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEndedAccessIsRefusedAndTheLoginStaysOpen()
        Dim login As New REGISTR.Vhod
        login.Show()
        login.TextBox1.Text = "lpu"
        login.TextBox2.Text = "wrong"
        Dim said = Dialogs.Answer(Sub() login.Button1.PerformClick())
        Assert.Contains("Доступ запрещен", said)
        ' On refusal DialogResult stays None, so the login form does not close.
        Assert.Equal(DialogResult.None, login.DialogResult)
        Assert.False(REGISTR.Dopusk.Proverka("old", "old"))
    End Sub
End Class
