''' <summary>
''' Request data for account/login: UID is the user name, Mac the machine code.
''' </summary>
Public Class LoginUserModel
    Public Property UID As String
    Public Property Password As String
    Public Property Mac As String
End Class
