' Lists the offered languages as shared string properties, each tagged with a display name, and
' builds a display-name-to-culture-code map from them by reflection.
Imports System.Reflection

Public Class Languages
    <Language(Description:="简体中文")>
    Public Shared Property Chinese As String = "zh-cn"
    <Language(Description:="English")>
    Public Shared Property English As String = "en-us"
    Private Sub New()

    End Sub

    Public Shared Function GetLanguageDictionary() As Dictionary(Of String, String)
        ' The instance only feeds GetValue; shared properties ignore it.
        Dim languages As New Languages()
        Dim item As New Dictionary(Of String, String)()
        Dim propertys() As PropertyInfo = languages.GetType().GetProperties()

        For Each p As PropertyInfo In propertys
            Dim epd As LanguageAttribute = p.GetCustomAttribute(Of LanguageAttribute)()

            If epd IsNot Nothing Then
                Dim description As String = epd.Description
                Dim language As String = p.GetValue(languages).ToString()
                ' Add throws if two properties share a description.
                item.Add(description, language)
            End If
        Next

        Return item
    End Function
End Class
