''' <summary>
''' User account record with credentials, a connection limit, an expiry date, contact data, and
''' collections of its role assignments and login records.
''' </summary>
Public Class ServiceUserEntity
    Inherits BaseEntity

    Public Property Email As String
    Public Property UserName As String
    Public Property Password As String
    Public Property MaximumConnection As Integer
    Public Property ExpirationDate As Date
    Public Property Lan_ID As String
    Public Property Lan_password As String
    Public Property Me_ID As String
    Public Property Me_password As String
    Public Property InvitationCode As String
    Public Property Phone As String
    Public Property UnknownA As String
    Public Property UnknownB As String
    ''' <summary>
    ''' One user can hold several roles, each a separate ServiceRoleEntity that points back by
    ''' UserID.
    ''' </summary>
    Public Property Roles As ICollection(Of ServiceRoleEntity)

    Public Property Logins As ICollection(Of ServiceLoginEntity)


End Class
