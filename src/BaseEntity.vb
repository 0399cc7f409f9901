''' <summary>
''' Base type whose only member is a Long ID, for derived entities.
''' </summary>
Public Class BaseEntity
    Public Property ID As Long
End Class
