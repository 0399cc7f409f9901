''' <summary>
''' The program's files beside the built MireTro.exe, laid once a process before the first test:
''' Config.config in Chinese, read before Word_list's first use, so Word_list holds the Chinese texts.
''' </summary>
Public Module Program
    Public ReadOnly Folder As String = MireTro.IO.DirectoryName
    Private Laid As Boolean

    Public Sub Ready()
        If Laid Then Return
        Laid = True
        SetLanguage("zh")
        Dim first = Word_list.提示
    End Sub

    ''' <summary>Writes Config.config with this language and reads it as the program does.</summary>
    Public Sub SetLanguage(code As String)
        Config.WriteConfig2(New ConfigModel With {.mLanguage = code}, MireTro.IO.BaseConfigPath)
        LanguageHelper.Check_Language()
    End Sub
End Module
