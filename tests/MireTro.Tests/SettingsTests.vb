''' <summary>
''' Checks Config.config, whose key=value lines are written and read by Config, and the JSON
''' settings handler. The handler is tested for saving, reading back, building the service address
''' and falling back to defaults on a bad file. KeepingSettings restores config.json afterwards.
''' </summary>
Public Class SettingsTests
    Sub New()
        Program.Ready()
    End Sub

    <Fact>
    Sub ConfigFileRoundTripsAndKeepsDefaults()
        Dim path = System.IO.Path.GetTempFileName()
        Config.WriteConfig2(New ConfigModel With {.m工号 = "B002", .m初始项目 = 7, .mLocked = True}, path)
        Dim read = Config.ReadConfig2(path)
        Assert.Equal("B002", read.m工号)
        Assert.Equal(7, read.m初始项目)
        Assert.True(read.mLocked)

        ' Only the first "=" splits a line, so "mNV=a=b" reads as "a=b". A missing mLanguage line
        ' reads as "zh".
        File.WriteAllLines(path, {"m工号=C003", "mNV=a=b"})
        read = Config.ReadConfig2(path)
        Assert.Equal("C003", read.m工号)
        Assert.Equal("a=b", read.mNV)
        Assert.Equal("zh", read.mLanguage)

        ' A path under a file cannot be written. WriteConfig2 is expected to report this in one
        ' message box, which is why it runs under Ui.Run.
        Ui.Run(Sub() Config.WriteConfig2(New ConfigModel, System.IO.Path.Combine(path, "missing", "Config.config")))
        Assert.Single(Ui.Messages)
        File.Delete(path)
    End Sub

    <Fact>
    Sub ConfigHandlerSavesReadsAndFallsBack()
        Program.KeepingSettings(
            Sub(handler)
                Assert.Equal(System.IO.Path.Combine(MireTro.IO.DirectoryName, "Backup", "config.json"), handler.GetConfigFilePath())
                handler.ConfigEntity.UserName = "13812345678"
                Assert.True(handler.SaveConfig())
                handler.ConfigEntity = New ConfigEntity()
                Assert.Equal("13812345678", handler.ReadConfig().UserName)

                handler.ConfigEntity.BaseAddress = "http://127.0.0.1:5000"
                handler.ConfigEntity.Language = "en-us"
                ' The address is built as BaseAddress, then "/api/", then Language, then "/".
                Assert.Equal("http://127.0.0.1:5000/api/en-us/", handler.GetBaseAddress())

                ' Unparsable text and an empty file both fall back to a new ConfigEntity's values,
                ' with UserName as "".
                File.WriteAllText(handler.GetConfigFilePath(), "{not json")
                Dim fallback = handler.ReadConfig()
                Assert.Equal(New ConfigEntity().BaseAddress, fallback.BaseAddress)
                Assert.Equal("", fallback.UserName)
                File.WriteAllText(handler.GetConfigFilePath(), "")
                Assert.Equal(New ConfigEntity().BaseAddress, handler.ReadConfig().BaseAddress)
            End Sub)
    End Sub
End Class
