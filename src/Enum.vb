''' <summary>
''' Numeric option sets for speed, login source and user role.
''' </summary>
Public Enum Speed
    Fast = 1
    Medium = 2
    Slow = 3
End Enum

Public Enum LoginMethod
    Local = 1
    Online = 2
End Enum

Public Enum Role
    admin = 1
    any = 2
End Enum
