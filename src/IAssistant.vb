' Contract for a service object that exposes a shared HTTP client, local and online license
' handlers and configuration, plus control delegation and a way to stop polling.
Imports System.Net.Http

Public Interface IAssistant

    ReadOnly Property HttpClient As HttpClient

    ReadOnly Property LocalLicenseHandler As LocalLicenseHandler

    ReadOnly Property OnLineLicenseHandler As OnLineLicenseHandler

    ReadOnly Property ConfigHandler As IConfigHandler(Of ConfigEntity)

    Sub SetDelegateControl(control As Control)

    Sub StopPolling()

    Function Z_LocalModelcheck(ModelID As Integer, mac As String) As Boolean


End Interface
