''' <summary>
''' Persisted settings contract holding a server base address, language, data source and the user's
''' login and contact details.
''' </summary>
Public Interface IConfigEntity

    Property BaseAddress As String               '会改
    Property Language As String             '语言,会改
    Property UserName As String
    Property UserPassword As String
    Property DataSource As String
    Property UserEmail As String
    Property UserInvitationCode As String
    Property UserPhone As String

End Interface
