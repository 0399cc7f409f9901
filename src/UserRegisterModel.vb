''' <summary>
''' Registration input carrying account details, phone, a verification code and BizId.
''' </summary>
Public Class UserRegisterModel
    Public Property Email As String
    Public Property UserName As String
    Public Property Password As String
    Public Property VerificationCode As String
    Public Property Phone As String
    Public Property BizId As String
End Class
