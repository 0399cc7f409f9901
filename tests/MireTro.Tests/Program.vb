Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The program's files beside the built MireTro.exe, laid once a process before the first test:
''' the account service stand-in on a free port of this machine, with a users file of its own in the
''' temporary folder (xunit runs the tests in an AppDomain of their own, whose unloading ends the
''' stand-in and deletes the file), Backup/config.json pointing at it,
''' and Config.config in Chinese, read before Word_list's first use, so Word_list holds the Chinese
''' texts.
''' </summary>
Public Module Program
    Public ReadOnly Folder As String = MireTro.IO.DirectoryName
    Public ReadOnly ServiceOutput As New List(Of String)
    Public Root As String
    Private Laid As Boolean

    Public Sub Ready()
        If Laid Then Return
        Laid = True
        Root = Folder
        While Not Directory.Exists(Path.Combine(Root, "stubs"))
            Root = Path.GetDirectoryName(Root)
        End While
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        Dim users = Path.Combine(Path.GetTempPath(), $"MireTro.Tests.users.{Guid.NewGuid():N}.json")
        Dim service = New Process With {.StartInfo = New ProcessStartInfo("mono") With {
            .Arguments = $"""{Root}/stubs/AccountService/bin/Debug/net48/AccountService.exe"" {port} ""{Root}/stubs/AccountService/files"" ""{users}""",
            .UseShellExecute = False, .RedirectStandardOutput = True}}
        AddHandler service.OutputDataReceived, Sub(sender, e)
                                                   SyncLock ServiceOutput
                                                       If e.Data IsNot Nothing Then ServiceOutput.Add(e.Data)
                                                   End SyncLock
                                               End Sub
        service.Start()
        service.BeginOutputReadLine()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                             service.Kill()
                                                             service.WaitForExit()
                                                             File.Delete(users)
                                                         End Sub
        Ui.Pump(Function() Output().Any(Function(line) line.StartsWith("listening")))

        Directory.CreateDirectory(MireTro.IO.LICfolder)
        File.WriteAllText(MireTro.IO.configjsonFilePath, $"{{""BaseAddress"":""http://127.0.0.1:{port}""}}")
        File.Delete(MireTro.IO.OnlinLicensePath)
        SetLanguage("zh")
        Dim first = Word_list.提示
    End Sub

    Public Function Output() As String()
        SyncLock ServiceOutput
            Return ServiceOutput.ToArray()
        End SyncLock
    End Function

    ''' <summary>Runs the body with the program's settings handler, then puts config.json back.</summary>
    Public Sub KeepingSettings(body As Action(Of IConfigHandler(Of ConfigEntity)))
        Dim handler = ConfigurationFactory(Of ConfigEntity).CreateConfigHandler()
        Dim kept = File.ReadAllText(handler.GetConfigFilePath())
        Try
            body(handler)
        Finally
            File.WriteAllText(handler.GetConfigFilePath(), kept)
            handler.ReadConfig()
        End Try
    End Sub

    ''' <summary>Writes Config.config with this language and reads it as the program does.</summary>
    Public Sub SetLanguage(code As String)
        Config.WriteConfig2(New ConfigModel With {.mLanguage = code}, MireTro.IO.BaseConfigPath)
        LanguageHelper.Check_Language()
    End Sub
End Module
