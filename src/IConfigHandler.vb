''' <summary>
''' Reads, holds and saves a settings object, whose type must be a class that can be constructed.
''' </summary>
Public Interface IConfigHandler(Of T As {Class, IConfigEntity, New})
    Property ConfigEntity As T
    Function GetBaseAddress() As String
    Function GetConfigFilePath() As String
    Function ReadConfig() As T
    Function SaveConfig() As Boolean
End Interface
