''' <summary>
''' Checks how the start-up language is chosen. With Config.config missing, Check_Language shows the
''' F0_Language picker once, and the picked language is written to Config.config as "en" and to
''' config.json as "en-us". LanguageHelper.基本语言 follows each language read, falling back to Chinese
''' for unknown codes, while Word_list keeps the texts from its first use.
''' </summary>
Public Class StartTests
    Sub New()
        Program.Ready()
    End Sub

    <Fact>
    Sub FirstStartShowsThePickerAndWritesBothFiles()
        ' Setting the handler's language to zh-cn makes the picker preselect 简体中文, which the
        ' dialog handler asserts.
        ConfigurationFactory(Of ConfigEntity).CreateConfigHandler().ConfigEntity.Language = "zh-cn"
        Ui.Run(Sub()
                   File.Delete(MireTro.IO.BaseConfigPath)
                   Dim pickers = 0
                   Ui.OnDialog = Function(f)
                                     If TypeOf f IsNot F0_Language Then Return False
                                     pickers += 1
                                     Assert.Equal("简体中文", Ui.Find(Of ComboBox)(f, "ComboBoxLanguage").SelectedItem)
                                     Ui.Find(Of ComboBox)(f, "ComboBoxLanguage").SelectedItem = "English"
                                     Ui.Find(Of Button)(f, "Button确认").PerformClick()
                                     Return True
                                 End Function
                   Assert.Equal("en", LanguageHelper.Check_Language())
                   Assert.Equal(1, pickers)
                   Assert.Equal("en", Config.ReadConfig2(MireTro.IO.BaseConfigPath).mLanguage)
                   Assert.Contains("""Language"":""en-us""", File.ReadAllText(MireTro.IO.configjsonFilePath))

                   ' Config.config exists now, so a second call reads it without showing the
                   ' picker again.
                   Assert.Equal("en", LanguageHelper.Check_Language())
                   Assert.Equal(1, pickers)
               End Sub)
        ' Chinese is restored so that later tests see the language Ready set.
        Program.SetLanguage("zh")
    End Sub

    <Fact>
    Sub TextsFollowTheLanguageReadAndWordListKeepsTheFirst()
        Dim zh = New Language_zh()
        Program.SetLanguage("zh")
        Assert.Equal(zh.提示, LanguageHelper.基本语言.提示)
        Program.SetLanguage("en")
        Dim en = LanguageHelper.基本语言
        Assert.IsType(Of Language_en)(en)
        Assert.NotEqual(zh.提示, en.提示)
        Assert.NotEqual(zh.获取验证码, en.获取验证码)
        Assert.NotEqual(zh.服务器列表URL, en.服务器列表URL)
        ' Word_list was first used in Ready under Chinese and is still expected to give the
        ' Chinese texts after switching to English.
        Assert.Equal(zh.提示, Word_list.提示)
        Assert.Equal(zh.获取验证码, Word_list.获取验证码)
        ' An unknown code is expected to fall back to Language_zh.
        Program.SetLanguage("fr")
        Assert.IsType(Of Language_zh)(LanguageHelper.基本语言)
        Program.SetLanguage("zh")

        Dim names = Languages.GetLanguageDictionary()
        Assert.Equal("zh-cn", names("简体中文"))
        Assert.Equal("en-us", names("English"))
    End Sub
End Class
