''' <summary>
''' Holds the program's settings with their defaults, and ConfigHandler keeps one instance of them
''' in step with a JSON file. The handler's constructor reads the file at once, so ConfigEntity is
''' set as soon as a handler exists, and SaveConfig writes the whole object back as JSON. Reading
''' and saving both find the file through GetConfigFilePath, which creates the IO.LICfolder folder
''' if needed and appends the handler's ConfigFileName. GetBaseAddress builds request addresses from
''' the loaded BaseAddress and Language.
''' </summary>
Public Class ConfigEntity
    Implements IConfigEntity
    Public Property BaseAddress As String = "http://service.example" Implements IConfigEntity.BaseAddress
    Public Property Language As String = "zh-cn" Implements IConfigEntity.Language
    Public Property UserName As String = "" Implements IConfigEntity.UserName
    Public Property UserPassword As String = "" Implements IConfigEntity.UserPassword
    Public Property LoginMethod As LoginMethod = LoginMethod.Local
    ''' <summary>
    ''' This is saved with the other properties, but ConfigHandler finds the file through its own
    ''' ConfigFileName, not this one.
    ''' </summary>
    Public Property ConfigFileName As String = "config.json"
    Public Property DatabaseFileName As String = "database.db"
    Public Property DataSource As String = "" Implements IConfigEntity.DataSource
    Public Property UserEmail As String = "" Implements IConfigEntity.UserEmail
    Public Property UserInvitationCode As String = "" Implements IConfigEntity.UserInvitationCode
    Public Property UserPhone As String = "" Implements IConfigEntity.UserPhone
End Class

''' <summary>
''' The New constraint lets the handler build a default entity whenever the file is absent, empty or
''' unreadable.
''' </summary>
Class ConfigHandler(Of T As {IConfigEntity, Class, New})
    Implements IConfigHandler(Of T)
    Public Property ConfigEntity As T Implements IConfigHandler(Of T).ConfigEntity
    Public ReadOnly Property ConfigFileName As String
    Sub New()
        ConfigEntity = New T()
        ConfigFileName = "config.json"
        ' The read must come after the ConfigFileName assignment, because GetConfigFilePath builds
        ' the path from it.
        ReadConfig()
    End Sub
    Public Function SaveConfig() As Boolean Implements IConfigHandler(Of T).SaveConfig
        ' Only a null entity is refused with False; exceptions from WriteAllText are not caught
        ' here.
        If ConfigEntity Is Nothing Then
            Return False
        End If
        Dim JsonStr As String = Newtonsoft.Json.JsonConvert.SerializeObject(ConfigEntity)
        ' The whole file is overwritten on every save.
        System.IO.File.WriteAllText(GetConfigFilePath, JsonStr)
        Return True
    End Function
    Public Function ReadConfig() As T Implements IConfigHandler(Of T).ReadConfig
        Dim ConfigFilePath As String = GetConfigFilePath()
        If System.IO.File.Exists(ConfigFilePath) Then
            Dim JsonStr As String = System.IO.File.ReadAllText(ConfigFilePath)

            Try
                ' Properties missing from the JSON keep the defaults set by New T, and an empty
                ' file or a JSON null gives the defaults.
                ConfigEntity = If(Newtonsoft.Json.JsonConvert.DeserializeObject(Of T)(JsonStr), New T())
            Catch ex As Exception
                ' For malformed JSON, the message is printed and defaults are used; the bad file
                ' stays on disk until the next SaveConfig overwrites it.
                Console.WriteLine(ex.Message & "  配置文件读取失败，配置信息已初始化")
                ConfigEntity = New T()
            End Try
        Else
            ConfigEntity = New T()
        End If

        Return ConfigEntity
    End Function

    Function GetConfigFilePath() As String Implements IConfigHandler(Of T).GetConfigFilePath
        Dim ConfigFolderPath As String = IO.LICfolder
        ' This runs on every read and save, so the folder exists before any file access.
        ModelShare.如果路径不存在则创建路径(ConfigFolderPath)
        Dim ConfigFilePath As String = System.IO.Path.Combine(ConfigFolderPath, ConfigFileName)
        Return ConfigFilePath
    End Function


    '获取WebApl基础地址
    Function GetBaseAddress() As String Implements IConfigHandler(Of T).GetBaseAddress
        Dim S() As String = {ConfigEntity.BaseAddress, "api", ConfigEntity.Language, ""}
        Dim BaseAddress As String
        BaseAddress = String.Join("/", S)
        Return BaseAddress
    End Function
End Class
