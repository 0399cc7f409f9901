''' <summary>
''' Holds the display name Languages.GetLanguageDictionary uses as a property's key.
''' </summary>
Public Class LanguageAttribute
    Inherits Attribute

    Public Property Description As String
End Class
