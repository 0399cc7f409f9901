''' <summary>
''' Record of one login by a user, with machine code, time and whether automatic logon applied.
''' </summary>
Public Class ServiceLoginEntity
    Inherits BaseEntity


    Public Property UserID As Long
    Public Property User As ServiceUserEntity
    Public Property MachineCode As String
    Public Property LoginDate As DateTime
    Public Property AutomaticLogon As Boolean

End Class
