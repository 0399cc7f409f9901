' Hands out one shared HttpClient, built on the first call; each call that passes a token replaces
' the bearer authorization on its default headers.
Imports System.Net.Http
Imports System.Net.Http.Headers
Public Module HttpClientFactory
    Dim HttpClient As HttpClient
    Public Function CreateHttpClient(Optional baseAddress As String = Nothing, Optional token As String = Nothing) As HttpClient
        If HttpClient Is Nothing Then
            HttpClient = New HttpClient()

            ' Only the first call's base address is used; later ones are ignored.
            If Not String.IsNullOrEmpty(baseAddress) Then
                HttpClient.BaseAddress = New Uri(baseAddress)
            End If
        End If

        If Not String.IsNullOrEmpty(token) Then
            SetToken(HttpClient, token)
        End If

        Return HttpClient
    End Function
    Public Sub SetToken(http As HttpClient, token As String)
        http.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Bearer", token)
    End Sub
End Module
