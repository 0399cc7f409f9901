Imports System.Globalization
Imports System.Threading

Public Class FormTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so Program.Ready runs before every test in this
    ''' class.
    ''' </summary>
    Sub New()
        Program.Ready()
    End Sub

    <Fact>
    Sub LoginWindowShowsItsTextsInTheChosenLanguage()
        Ui.Run(Sub()
                   ' The language is set before each form is built, so the assertions check the
                   ' texts the constructor picks up, along with the masked password box.
                   Program.SetLanguage("zh")
                   Using zh As New Try_LoginForm()
                       Assert.Equal("登录", Ui.Find(Of Button)(zh, "OK").Text)
                       Assert.Equal("注册试用", Ui.Find(Of LinkLabel)(zh, "LinkLabel1").Text)
                       Assert.Equal("*"c, Ui.Find(Of TextBox)(zh, "PasswordTextBox").PasswordChar)
                   End Using
                   Program.SetLanguage("en")
                   Using en As New Try_LoginForm()
                       Assert.Equal("Log in", Ui.Find(Of Button)(en, "OK").Text)
                       Assert.Equal("User name (phone)", Ui.Find(Of Label)(en, "UsernameLabel").Text)
                       Assert.Equal("Log in", en.Text)
                       ' A ToolStripButton named OK, added after construction, checks that
                       ' LanguageHelper.SetLanguage reaches tool strip items by name, giving it
                       ' the same "Log in" text as the OK button, and returns True for "en".
                       Dim bar As New ToolStrip(), item As New ToolStripButton() With {.Name = "OK"}
                       bar.Items.Add(item)
                       en.Controls.Add(bar)
                       Assert.True(LanguageHelper.SetLanguage("en", en))
                       Assert.Equal("Log in", item.Text)
                   End Using
                   ' Chinese is set back last, so the tests that follow start from it.
                   Program.SetLanguage("zh")
               End Sub)
    End Sub

    <Fact>
    Sub LoginWindowOpensTheRegistrationAndSettingsWindows()
        Ui.Run(Sub()
                   Dim opened As New List(Of Form)
                   ' The handler lets the login form itself through by returning False, and
                   ' records and closes every other dialog by returning True, so each window the
                   ' clicks open is captured without staying open.
                   Ui.OnDialog = Function(f)
                                     If TypeOf f Is Try_LoginForm Then Return False
                                     opened.Add(f)
                                     f.Close()
                                     Return True
                                 End Function
                   Using login As New Try_LoginForm()
                       login.Show()
                       Ui.Click(Ui.Find(Of LinkLabel)(login, "LinkLabel1"))
                       Ui.Find(Of Button)(login, "Button登录设置").PerformClick()
                   End Using
                   ' The link opens the phone registration window and the settings button opens
                   ' the settings window, in that order, and nothing else opens.
                   Assert.IsType(Of Try_PhoneReg)(opened(0))
                   Assert.IsType(Of Try_LoginSetting)(opened(1))
                   Assert.Equal(2, opened.Count)
               End Sub)
    End Sub

    <Fact>
    Sub SettingsWindowSelectsTheLanguageAndSavesTheAddress()
        Program.KeepingSettings(
            Sub(handler)
                Ui.Run(Sub()
                           ' Set before the form is built, so its language list preselects English
                           ' for en-us.
                           handler.ConfigEntity.Language = "en-us"
                           Dim form As New Try_LoginSetting()
                           form.Show()
                           Dim languages = Ui.Find(Of ComboBox)(form, "ComboBox语言列表")
                           Assert.Equal({"简体中文", "English"}, languages.Items.Cast(Of String)())
                           Assert.Equal("English", languages.SelectedItem)
                           Assert.Equal(handler.ConfigEntity.BaseAddress, Ui.Find(Of TextBox)(form, "TextBox路由地址").Text)

                           languages.SelectedItem = "简体中文"
                           Ui.Find(Of TextBox)(form, "TextBox路由地址").Text = "http://127.0.0.1:8123"
                           Ui.Find(Of Button)(form, "Button保存").PerformClick()
                           ' Saving closes the form; the test waits for it to be disposed and
                           ' expects exactly one message.
                           Assert.True(Ui.Pump(Function() form.IsDisposed))
                           Assert.Equal({Word_list.配置文件保存成功请重启软件}, Ui.Messages)
                       End Sub)
                ' Read after the UI run: choosing 简体中文 is stored as zh-cn, and the typed address
                ' is stored as BaseAddress.
                Dim saved = File.ReadAllText(handler.GetConfigFilePath())
                Assert.Contains("""Language"":""zh-cn""", saved)
                Assert.Contains("""BaseAddress"":""http://127.0.0.1:8123""", saved)

                ' A language with no entry in the list leaves nothing selected, and saving then
                ' keeps ja-jp in the file rather than replacing it.
                handler.ConfigEntity.Language = "ja-jp"
                Ui.Run(Sub()
                           Dim form As New Try_LoginSetting()
                           form.Show()
                           Assert.Null(Ui.Find(Of ComboBox)(form, "ComboBox语言列表").SelectedItem)
                           Ui.Find(Of Button)(form, "Button保存").PerformClick()
                       End Sub)
                Assert.Contains("""Language"":""ja-jp""", File.ReadAllText(handler.GetConfigFilePath()))
            End Sub)
    End Sub

    <Fact>
    Sub LanguageResourcesFollowTheUiCulture()
        Using form As New Form()
            ' An unknown language name makes SetLanguage return False.
            Assert.False(LanguageHelper.SetLanguage("noSelected", form))
        End Using
        ' The UI culture is per thread and decides which resource ApplyResourceString returns, so
        ' it is saved here and restored in Finally for the other tests on this thread.
        Dim culture = Thread.CurrentThread.CurrentUICulture
        Try
            Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo("en")
            ' The same key, Button下载.Text of Upgradation, gives Download under en and 下载 under zh.
            Assert.Equal("Download", LanguageHelper.ApplyResourceString(GetType(Upgradation), "Button下载.Text"))
            Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo("zh")
            Assert.Equal("下载", LanguageHelper.ApplyResourceString(GetType(Upgradation), "Button下载.Text"))
        Finally
            Thread.CurrentThread.CurrentUICulture = culture
        End Try
    End Sub
End Class
