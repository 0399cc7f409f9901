''' <summary>
''' Checks that the machine code is the SHA-256 hash, as 64 uppercase hexadecimal digits, of the
''' processor identifier joined to the board serial, and that repeated calls and both entry points
''' give the same value. It also checks that the login window picks that code up while online, and
''' that the links in the login and settings windows hand the server list address to the explorer.
''' Each test calls Program.Ready first, so the account service and the Chinese texts are in place.
''' </summary>
Public Class MachineTests
    Sub New()
        Program.Ready()
    End Sub

    <Fact>
    Sub MachineCodeIsTheHashOfProcessorAndBoard()
        Dim code = SecurityHelper.GetMachineCode2().Result
        Assert.Matches("^[0-9A-F]{64}$", code)
        Assert.Equal(SecurityHelper.ComputeHashSHA256(SecurityHelper.GetCPU2() & SecurityHelper.GetSN()), code)
        Assert.Equal(code, SecurityHelper.GetMachineCode2().Result)
        Assert.Equal(code, ModelShare.判断CPUorMAC().Result)
    End Sub

    <Fact>
    Sub LoginWindowLoadsWithTheMachineCodeWhileOnline()
        Dim expected = SecurityHelper.GetMachineCode2().Result
        Ui.Run(Sub()
                   Assert.True(ModelShare.NetCon())
                   ' A sentinel value lets the test detect when the form has written the machine
                   ' code, because the form fills Z_mc only after it is shown.
                   ModelShare.Z_mc = "Z_MC000"
                   Dim form As New Try_LoginForm()
                   form.Show()
                   ' Pump keeps the message loop running on the window thread until the load work
                   ' replaces the sentinel, or until 20 seconds pass.
                   Assert.True(Ui.Pump(Function() ModelShare.Z_mc <> "Z_MC000"))
                   Assert.Equal(expected, ModelShare.Z_mc)
                   Assert.False(form.IsDisposed)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Sub LinksHandTheServerListToExplorer()
        Dim log = System.IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("EXPLORER_LOG", log)
        Try
            Ui.Run(Sub()
                       Using login As New Try_LoginForm(), settings As New Try_LoginSetting()
                           Ui.Click(Ui.Find(Of LinkLabel)(login, "LinkLabel注册"))
                           Ui.Click(Ui.Find(Of LinkLabel)(settings, "LinkLabel1"))
                       End Using
                   End Sub)
            ' The opened links are expected to arrive as lines in the file named by EXPLORER_LOG,
            ' possibly after the clicks return, so the test waits until both lines are present.
            Assert.True(Ui.Pump(Function() File.ReadAllLines(log).Length = 2))
            Assert.Equal({Word_list.服务器列表URL, Word_list.服务器列表URL}, File.ReadAllLines(log))
        Finally
            Environment.SetEnvironmentVariable("EXPLORER_LOG", Nothing)
            File.Delete(log)
        End Try
    End Sub
End Class
