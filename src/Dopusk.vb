''' <summary>
''' Допуск: the session of the signed-in user. The login form (Vhod) asks for the login and
''' password and calls Dopusk.Proverka; the forms read the values below as Dopusk.X, and the working
''' register (Form2) as bare KAT, MO and MCOD. Module members are shared by every thread, so the
''' forms' BackgroundWorkers see them too.
''' </summary>
Module Dopusk
    ''' <summary>The base address of the web services, ending in "/".</summary>
    Public URL As String = My.Settings.URL
    ''' <summary>The user's category: 0, 1 whole register; 2, 4 one MO; 3 one clinic (MCOD).</summary>
    Public KAT As Integer
    Public MCOD As String
    Public MO As Integer
    Public MO_DS As New localhost5.MO1
    Public TLPU As New localhost3.TLPU1
    Public RF As New localhost8.RF1
    Public DOC As New localhost.DOC1
    Public WebServiceMO As New localhost5.MO

    ''' <summary>
    ''' Signs the user in for today. False when the server has no such login and password valid
    ''' today; otherwise keeps KAT, MCOD and MO and loads the reference tables every form shares.
    ''' </summary>
    Public Function Proverka(ByVal login As String, ByVal parol As String) As Boolean
        Dim WebServiceDOPUSK As New localhost1.DOPUSK
        WebServiceDOPUSK.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceDOPUSK.Url = URL & "DOPUSK.asmx"
        Dim user As localhost1.DOPUSK1 = WebServiceDOPUSK.Dopusk(login, parol, Today)
        If user.DOPUSK.Count = 0 Then Return False
        Dim r As localhost1.DOPUSK1.DOPUSKRow = user.DOPUSK(0)
        KAT = r.KAT
        MCOD = r.Item("MCOD").ToString
        MO = If(r.IsMONull, 0, r.MO)

        WebServiceMO.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceMO.Url = URL & "MO.asmx"
        Dim WebServiceLPU As New localhost3.LPU
        WebServiceLPU.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceLPU.Url = URL & "LPU.asmx"
        Dim WebServiceRF As New localhost8.RF
        WebServiceRF.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceRF.Url = URL & "RF.asmx"
        Dim WebServiceDOC As New localhost.DOC
        WebServiceDOC.Credentials = System.Net.CredentialCache.DefaultCredentials
        WebServiceDOC.Url = URL & "DOC.asmx"

        MO_DS.Clear()
        MO_DS.Merge(WebServiceMO.CallMO())
        TLPU.Clear()
        TLPU.Merge(WebServiceLPU.TLPU())
        RF.Clear()
        RF.Merge(WebServiceRF.CallRF())
        DOC.Clear()
        DOC.Merge(WebServiceDOC.CallDOC())
        Return True
    End Function
End Module
