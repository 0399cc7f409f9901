Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Runtime.CompilerServices
Imports System.Text

''' <summary>
''' Adds Newtonsoft.Json helpers: one serializes a value into a UTF-8 JSON body and posts it, the
''' other reads content as text and deserializes it to T.
''' </summary>
Public Module HttpClientExtended

    <Extension>
    Public Async Function PostAsJsonAsync(Of TValue)(client As HttpClient, requestUri As String, value As TValue) As Task(Of HttpResponseMessage)
        Dim json = JsonConvert.SerializeObject(value)
        ' The content carries the header application/json; charset=utf-8.
        Dim content = New StringContent(json, Encoding.UTF8, "application/json")
        Dim response = Await client.PostAsync(requestUri, content)
        Return response
    End Function
    <Extension>
    Public Async Function ReadFromJsonAsync(Of T)(content As HttpContent) As Task(Of T)
        Dim str = Await content.ReadAsStringAsync()
        ' A body of JSON null yields the default of T, not an error.
        Dim obj = JsonConvert.DeserializeObject(Of T)(str)
        Return obj
    End Function
End Module
