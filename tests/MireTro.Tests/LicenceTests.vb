Imports System.Net.Http
Imports System.Reflection
Imports System.Security.Cryptography

''' <summary>The online licence and client, and the local module licences.</summary>
Public Class LicenceTests
    Sub New()
        Program.Ready()
    End Sub

    ''' <summary>A handler of the test's own, with a key the test makes, for the expiry, audience and issuer rules.</summary>
    Private Class OwnKeyHandler
        Inherits BaseLocalLicenseHandler
        ''' <summary>
        ''' One RSA key pair with its private part, made once and shared by every OwnKeyHandler, so
        ''' a handler with another issuer still has the same key and only the issuer rule can refuse
        ''' its licences.
        ''' </summary>
        Private Shared ReadOnly Key As String = RSA.Create().ToXmlString(True)
        Sub New(issuer As String)
            Me.Issuer = issuer
        End Sub
        Protected Overrides Property LicenseFileName As String = "own.lic"
        Protected Overrides Property Issuer As String
        Public Overrides Function GetKey() As String
            Return Key
        End Function
    End Class

    <Fact>
    Sub OnlineLicenceIsSavedAndReadUnderBackup()
        ' The real licence file, if any, is kept and written back in Finally.
        Dim kept = If(File.Exists(MireTro.IO.OnlinLicensePath), File.ReadAllText(MireTro.IO.OnlinLicensePath), Nothing)
        Try
            File.Delete(MireTro.IO.OnlinLicensePath)
            Dim handler As New OnLineLicenseHandler()
            Assert.Equal(MireTro.IO.OnlinLicensePath, handler.GetLicenseFilePath())
            ' With no file, ReadLicense gives the empty string, and SaveLicense without an
            ' argument returns False and creates nothing.
            Assert.Equal("", handler.ReadLicense())
            Assert.False(handler.SaveLicense())
            Assert.False(File.Exists(MireTro.IO.OnlinLicensePath))
            ' A new handler reads back from the file what this one saved.
            handler.SaveLicense("token-1")
            Assert.Equal("token-1", New OnLineLicenseHandler().ReadLicense())
            ' After the file is gone, SaveLicense without an argument writes token-1 again, so the
            ' handler keeps the last token it saved.
            File.Delete(MireTro.IO.OnlinLicensePath)
            Assert.True(handler.SaveLicense())
            Assert.Equal("token-1", File.ReadAllText(MireTro.IO.OnlinLicensePath))
        Finally
            File.Delete(MireTro.IO.OnlinLicensePath)
            If kept IsNot Nothing Then File.WriteAllText(MireTro.IO.OnlinLicensePath, kept)
        End Try
    End Sub

    <Fact>
    Sub OneSharedClientAndAssistant()
        ' The factory hands out one client: a later call with another address and token returns
        ' the same instance, keeps the first base address and only replaces the token.
        Dim client = HttpClientFactory.CreateHttpClient()
        Dim address = client.BaseAddress
        Dim token = client.DefaultRequestHeaders.Authorization
        Try
            Assert.Same(client, HttpClientFactory.CreateHttpClient("http://127.0.0.1:1/", "first"))
            Assert.Equal(address, client.BaseAddress)
            Assert.Equal("first", client.DefaultRequestHeaders.Authorization.Parameter)
            HttpClientFactory.SetToken(client, "second")
            Assert.Equal("Bearer second", client.DefaultRequestHeaders.Authorization.ToString())

            ' These go to the account service stub at the client's base address, which prints the
            ' verification code instead of texting it and lists each sub-folder of its files
            ' folder as a version, so a single 1.0.0 folder is expected.
            Dim response = client.PostAsJsonAsync("account/verification-code", New UserRegisterModel With {.Phone = "13800000000"}).Result
            Assert.True(response.IsSuccessStatusCode)
            Assert.Contains(Program.Output(), Function(line) line.StartsWith("verification code for 13800000000: "))
            Dim versions = client.GetAsync("upgradation/versions").Result.Content.ReadFromJsonAsync(Of String())().Result
            Assert.Equal({"1.0.0"}, versions)
        Finally
            ' The client is shared, so its original Authorization header is put back.
            client.DefaultRequestHeaders.Authorization = token
        End Try

        ' The assistant is shared as well and uses the same client.
        Dim assistant = AssistantFactory.CreateAssistant()
        Assert.Same(assistant, AssistantFactory.CreateAssistant())
        Assert.Same(client, assistant.HttpClient)
        ' Reads the private DelegateControl field of MireTro.Assistant by reflection.
        Dim kept = GetType(AssistantFactory).Assembly.GetType("MireTro.Assistant").GetField("DelegateControl", BindingFlags.Instance Or BindingFlags.NonPublic)
        Ui.Run(Sub()
                   ' A control kept by an earlier test is disposed first, because a new control is
                   ' ignored while the kept one is alive: the second label only replaces the first
                   ' once the first is disposed.
                   TryCast(kept.GetValue(assistant), Control)?.Dispose()
                   Dim first As New Label(), second As New Label()
                   assistant.SetDelegateControl(first)
                   assistant.SetDelegateControl(second)
                   Assert.Same(first, kept.GetValue(assistant))
                   first.Dispose()
                   assistant.SetDelegateControl(second)
                   Assert.Same(second, kept.GetValue(assistant))
               End Sub)
    End Sub

    <Fact>
    Sub LocalLicenceKeyAndFileFollowTheVersion()
        ' TDOVER is shared state, so it is restored in Finally.
        Dim version = ModelShare.TDOVER
        Try
            ModelShare.TDOVER = "20"
            Dim twenty As New LocalLicenseHandler()
            ' "20" names the file MODLIC20 in LICfolder, "2" gives MODLIC2 with another key, and
            ' "020" gives the name License.
            Assert.Equal(Path.Combine(MireTro.IO.LICfolder, "MODLIC20"), twenty.GetLicenseFilePath())
            Dim key = twenty.GetKey()
            ModelShare.TDOVER = "2"
            Assert.Equal("MODLIC2", Path.GetFileName(New LocalLicenseHandler().GetLicenseFilePath()))
            Assert.NotEqual(key, New LocalLicenseHandler().GetKey())
            ModelShare.TDOVER = "020"
            Assert.Equal("License", Path.GetFileName(New LocalLicenseHandler().GetLicenseFilePath()))
        Finally
            ModelShare.TDOVER = version
        End Try
    End Sub

    <Fact>
    Sub LocalLicencesTheseKeysDidNotSignAreRefused()
        Dim version = ModelShare.TDOVER
        Try
            ' The foreign licence is otherwise in order, issued by local for this machine and
            ' running 30 days ahead, so only its signature by the test's own key can make it fail.
            Dim machine = SecurityHelper.GetMachineCode2().Result
            Dim foreign = New OwnKeyHandler("local").GenerateLicense(DateTime.Now.AddDays(30), machine)
            ' Version 5 has no licence file here, so the parameterless ValidateLicenseAsync has
            ' nothing valid to read.
            ModelShare.TDOVER = "5"
            Dim handler As New LocalLicenseHandler()
            Assert.False(File.Exists(handler.GetLicenseFilePath()))
            Assert.False(handler.GetLicenseValidationResultAsync(foreign, machine).IsValid)
            Assert.False(handler.ValidateLicenseAsync(foreign).Result)
            Assert.False(handler.ValidateLicenseAsync().Result)
            ' Malformed tokens fail too: one with no dot and one with three parts.
            Assert.False(handler.GetLicenseValidationResultAsync("no-dot", machine).IsValid)
            Assert.False(handler.GetLicenseValidationResultAsync("a.b.c", machine).IsValid)
            Assert.False(AssistantFactory.CreateAssistant().Z_LocalModelcheck(5, machine))

            ' GetLicenseParameters reads the audience and issuer from the payload even though this
            ' handler's key did not sign it; with no dot, the audience is Nothing.
            Dim parameters = New LocalLicenseHandler().GetLicenseParameters(foreign)
            Assert.Equal(machine, parameters.ValidAudience)
            Assert.Equal("local", parameters.ValidIssuer)
            Assert.Null(New LocalLicenseHandler().GetLicenseParameters("no-dot").ValidAudience)
        Finally
            ModelShare.TDOVER = version
        End Try
    End Sub

    <Fact>
    Sub LocalLicenceRulesForSignedLicences()
        ' The valid licence is refused for another machine, when it expired a day ago, and by a
        ' handler that shares the key but expects another issuer.
        Dim handler = New OwnKeyHandler("local")
        Dim valid = handler.GenerateLicense(DateTime.Now.AddDays(1), "machine-a")
        Assert.True(handler.GetLicenseValidationResultAsync(valid, "machine-a").IsValid)
        Assert.False(handler.GetLicenseValidationResultAsync(valid, "machine-b").IsValid)
        Assert.False(handler.GetLicenseValidationResultAsync(handler.GenerateLicense(DateTime.Now.AddDays(-1), "machine-a"), "machine-a").IsValid)
        Assert.False(New OwnKeyHandler("elsewhere").GetLicenseValidationResultAsync(valid, "machine-a").IsValid)
        ' The payload before the dot is Base64 text; swapping the machine inside it while keeping
        ' the old signature must fail, even for the machine now named.
        Dim parts = valid.Split("."c)
        Dim altered = Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(Text.Encoding.UTF8.GetString(Convert.FromBase64String(parts(0))).Replace("machine-a", "machine-b")))
        Assert.False(handler.GetLicenseValidationResultAsync(altered & "." & parts(1), "machine-b").IsValid)
    End Sub
End Class
