Imports System.Reflection

''' <summary>The registration, login and download windows against the account service stand-in.</summary>
Public Class ServiceTests
    ''' <summary>
    ''' Ready returns at once after its first call, so every test class constructor can call it
    ''' safely. The first call starts the service and writes config.json and Config.config.
    ''' </summary>
    Sub New()
        Program.Ready()
    End Sub

    <Fact>
    Sub RegisterLogInAndDownloadUntilTheLimit()
        ' Each test registers a new random number, because Register expects exactly one printed
        ' code line for its phone in the service output.
        Dim phone = NewPhone()
        Dim target = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Dim log = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("EXPLORER_LOG", log)
        Try
            Ui.Run(Sub()
                       Dim code = Register(phone, "trial@company.example", Nothing)
                       ' The three hints and the final success message come from the registration
                       ' window's message boxes, which Ui records in order.
                       Assert.Equal({Word_list.验证码也是TDO登录密码, Word_list.验证码也是TDO登录密码, Word_list.验证码也是TDO登录密码,
                                    Word_list.注册成功您的手机验证码也是SWTDO登录密码}, Ui.Messages)
                       ' Two logins each download 1.0.0. The third login after them is expected to
                       ' hit the service's download limit instead.
                       For download = 1 To 2
                           Ui.Messages.Clear()
                           Dim versions As String() = Nothing
                           ModelShare.上次浏览文件夹位置 = target
                           ' Folder dialogs are answered by ClickOk, which accepts the folder
                           ' preset through 上次浏览文件夹位置. The Upgradation window gets version 1.0.0
                           ' chosen and downloaded.
                           Ui.OnDialog = Function(f)
                                             If TypeOf f IsNot Upgradation Then Return ClickOk(f)
                                             Dim list = Ui.Find(Of ListBox)(f, "ListBox1")
                                             ' Returning False before the list has loaded makes
                                             ' Answer offer the window again on a later tick.
                                             If list.Items.Count = 0 Then Return False
                                             versions = list.Items.Cast(Of String).ToArray()
                                             list.SelectedItem = "1.0.0"
                                             ' BeginInvoke queues the click so that it runs after
                                             ' Answer returns, outside the timer tick, and can
                                             ' open its own folder dialog.
                                             f.BeginInvoke(New Action(AddressOf Ui.Find(Of Button)(f, "Button下载").PerformClick))
                                             Return True
                                         End Function
                           Dim window = LogIn(phone, code)
                           ' The login window is expected to dispose itself once the download flow
                           ' ends. The recorded messages are joined into the failure text.
                           Assert.True(Ui.Pump(Function() window.IsDisposed), String.Join("|", Ui.Messages))
                           Assert.Equal({"1.0.0"}, versions)
                           Assert.Empty(Ui.Messages)
                       Next
                       LogIn(phone, code)
                       Assert.True(Ui.Pump(Function() Ui.Messages.Any()))
                       Assert.Equal({Word_list.您已超过最大下载次数限制}, Ui.Messages)
                   End Sub)
            ' Each download writes into a subfolder named after the version, and that folder is
            ' logged once per download through EXPLORER_LOG.
            Dim folder = Path.Combine(target, "1.0.0")
            Assert.Equal(File.ReadAllBytes(Path.Combine(Program.Root, "stubs/AccountService/files/1.0.0/setup.txt")),
                         File.ReadAllBytes(Path.Combine(folder, "setup.txt")))
            Assert.Equal(Word_list.安装引导文本, File.ReadAllText(Path.Combine(folder, Word_list.SWTDO安装引导文件名 & ".txt")))
            Assert.Equal({folder, folder}, File.ReadAllLines(log))
        Finally
            Environment.SetEnvironmentVariable("EXPLORER_LOG", Nothing)
            File.Delete(log)
            Directory.Delete(target, True)
        End Try
    End Sub

    <Fact>
    Sub WrongPasswordShowsTheServiceReason()
        Dim phone = NewPhone()
        Ui.Run(Sub()
                   Register(phone, "trial@company.example", Nothing)
                   Ui.Messages.Clear()
                   LogIn(phone, "000000x")
                   Assert.True(Ui.Pump(Function() Ui.Messages.Any()))
                   ' The login window is expected to show the service's own reason text inside its
                   ' message.
                   Assert.Contains("Wrong user name or password.", Ui.Messages.Single())
               End Sub)
    End Sub

    <Fact>
    Sub RegistrationChecksItsFieldsBeforeSending()
        Ui.Run(Sub()
                   ' The number of service output lines is counted before any input. Comparing it
                   ' at the end shows that no invalid field produced a request.
                   Dim sent = Program.Output().Length
                   Dim form As New Try_PhoneReg()
                   form.Show()
                   Dim phone = Ui.Find(Of TextBox)(form, "TextBox手机号"), email = Ui.Find(Of TextBox)(form, "TextBox邮箱")
                   Dim codeButton = Ui.Find(Of Button)(form, "Button获取验证码"), register = Ui.Find(Of Button)(form, "Button注册试用")
                   ' This number, which has a valid email beside it, is expected to give 手机号码不合法.
                   phone.Text = "12345678901"
                   email.Text = "trial@company.example"
                   codeButton.PerformClick()
                   phone.Text = NewPhone()
                   ' With a fresh valid phone, an address lacking "@" is expected to give 邮箱地址不合法.
                   email.Text = "trial.company.example"
                   codeButton.PerformClick()
                   email.Text = "trial@company.example"
                   ' A code containing a letter is expected to give 验证码不合法 when registering.
                   Ui.Find(Of TextBox)(form, "TextBox验证码").Text = "12a4"
                   register.PerformClick()
                   Assert.True(Ui.Pump(Function() Ui.Messages.Count = 3))
                   Assert.Equal({Word_list.手机号码不合法, Word_list.邮箱地址不合法, Word_list.验证码不合法}, Ui.Messages)
                   Assert.Equal(phone.Text, Ui.Find(Of TextBox)(form, "TextBox用户名").Text)

                   email.Text = "someone@gmail.com"
                   ' OnLeave is protected, so reflection raises it directly without moving focus.
                   ' The window is expected to clear this address and show the banned-mail hint.
                   GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(email, {EventArgs.Empty})
                   Assert.Equal("", email.Text)
                   Assert.Equal(Word_list.请查看禁用邮件列表, Ui.Messages.Last())
                   ' A condition that never holds just pumps for one second, giving any stray
                   ' request time to show up in the output.
                   Ui.Pump(Function() False, 1)
                   Assert.Equal(sent, Program.Output().Length)
               End Sub)
    End Sub

    <Fact>
    Sub DownloadWindowShowsErrorsAndLetsTheUserTryAgain()
        ' With an extra "beta" folder in the service's files, the first window is expected to
        ' report an error while loading its list. The folder is removed before the second window.
        Dim beta = Directory.CreateDirectory(Path.Combine(Program.Root, "stubs/AccountService/files/beta")).FullName
        Dim target = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        ' A plain file named 1.0.0 takes the path where the download would create its version
        ' folder, so the download is expected to fail with a message.
        File.WriteAllText(Path.Combine(target, "1.0.0"), "")
        Try
            Ui.Run(Sub()
                       Ui.OnDialog = Function(f) ClickOk(f)
                       Dim unreadable As New Upgradation("", "")
                       unreadable.Show()
                       Assert.True(Ui.Pump(Function() Ui.Messages.Any()))
                       Directory.Delete(beta)
                       Ui.Messages.Clear()

                       Dim form As New Upgradation("", "")
                       form.Show()
                       Dim list = Ui.Find(Of ListBox)(form, "ListBox1"), download = Ui.Find(Of Button)(form, "Button下载")
                       Assert.True(Ui.Pump(Function() list.Items.Count > 0))
                       list.SelectedItem = "1.0.0"
                       ModelShare.上次浏览文件夹位置 = target
                       download.PerformClick()
                       Assert.True(Ui.Pump(Function() Ui.Messages.Any()))
                       ' After the failure the window must let the user retry: the button is
                       ' enabled again and the progress bar is hidden.
                       Assert.True(download.Enabled)
                       Assert.False(Ui.Find(Of ProgressBar)(form, "ProgressBar1").Visible)
                   End Sub)
        Finally
            ' The beta folder is still present here only if the body stopped before deleting it.
            If Directory.Exists(beta) Then Directory.Delete(beta)
            Directory.Delete(target, True)
        End Try
    End Sub

    <Fact>
    Sub DownloadRefusesAFileNameOutsideTheFolder()
        ' CombineInsideFolder is private and shared. Invoke wraps whatever it throws in
        ' TargetInvocationException, so the IOException is checked as the inner exception.
        Dim combine = GetType(Upgradation).GetMethod("CombineInsideFolder", BindingFlags.Static Or BindingFlags.NonPublic)
        Dim folder = Path.Combine(Path.GetTempPath(), "1.0.0")
        Assert.Equal(Path.Combine(folder, "setup.exe"), combine.Invoke(Nothing, {folder, "setup.exe"}))
        Dim refused = Assert.Throws(Of TargetInvocationException)(Function() combine.Invoke(Nothing, {folder, "../evil.exe"}))
        Assert.IsType(Of IOException)(refused.InnerException)
        ' This sibling path begins with the same text as the folder, so it must still be refused;
        ' a bare prefix comparison would let it through.
        refused = Assert.Throws(Of TargetInvocationException)(Function() combine.Invoke(Nothing, {folder, "../1.0.0x/evil.exe"}))
        Assert.IsType(Of IOException)(refused.InnerException)
    End Sub

    Private Shared Function NewPhone() As String
        ' D8 pads to eight digits: 42 gives "13900000042", so every number has 11 digits.
        Return "139" & New Random().Next(0, 100000000).ToString("D8")
    End Function

    ''' <summary>Registers through the registration window; the code it returns is the password.</summary>
    Private Shared Function Register(phone As String, email As String, code As String) As String
        Dim form As New Try_PhoneReg()
        form.Show()
        Ui.Find(Of TextBox)(form, "TextBox手机号").Text = phone
        Ui.Find(Of TextBox)(form, "TextBox邮箱").Text = email
        Dim codeButton = Ui.Find(Of Button)(form, "Button获取验证码")
        codeButton.PerformClick()
        Dim printed = $"verification code for {phone}: "
        ' A disabled button with the countdown text means the code request was answered, so the
        ' service has printed the code by then.
        Assert.True(Ui.Pump(Function() Not codeButton.Enabled AndAlso codeButton.Text.EndsWith(Word_list.秒后重新发送)))
        ' The code is read from the service's "verification code for <phone>: <code>" line. Single
        ' fails if the phone appears in zero lines or in several.
        code = Program.Output().Single(Function(line) line.StartsWith(printed)).Substring(printed.Length)
        Ui.Find(Of TextBox)(form, "TextBox验证码").Text = code
        Ui.Find(Of Button)(form, "Button注册试用").PerformClick()
        ' The registration window is expected to close itself when registration succeeds.
        Assert.True(Ui.Pump(Function() form.IsDisposed), String.Join("|", Ui.Messages))
        Return code
    End Function

    ''' <summary>
    ''' LogIn only clicks OK and returns the window. Callers pump for whatever result they expect.
    ''' </summary>
    Private Shared Function LogIn(phone As String, password As String) As Try_LoginForm
        Dim form As New Try_LoginForm()
        form.Show()
        Ui.Find(Of TextBox)(form, "UsernameTextBox").Text = phone
        Ui.Find(Of TextBox)(form, "PasswordTextBox").Text = password
        Ui.Find(Of Button)(form, "OK").PerformClick()
        Return form
    End Function

    ''' <summary>Answers the folder dialog, a window of Windows Forms itself, with the folder it shows.</summary>
    Private Shared Function ClickOk(dialog As Form) As Boolean
        ' Only windows from the Windows Forms assembly itself are answered. For the program's own
        ' windows it returns False, so they stay open to later answers.
        If dialog.GetType().Assembly IsNot GetType(Form).Assembly Then Return False
        Dim ok = Ui.Descendants(dialog).OfType(Of Button).FirstOrDefault(Function(b) b.Text = "OK")
        If ok Is Nothing Then Return False
        ' The click is queued rather than run, so it happens after Answer has returned.
        dialog.BeginInvoke(New Action(AddressOf ok.PerformClick))
        Return True
    End Function
End Class
