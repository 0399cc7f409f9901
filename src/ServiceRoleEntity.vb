''' <summary>
''' Assigns one Role value to a user, linked by ID and navigation property.
''' </summary>
Public Class ServiceRoleEntity
    Inherits BaseEntity

    Public Property UserID As Long
    Public Property User As ServiceUserEntity
    Public Property Role As Role
End Class
