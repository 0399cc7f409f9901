' Builds one shared assistant holding a configuration handler, local and online license handlers,
' and an HttpClient created from the configured base address and the online license text.
' AssistantFactory creates the instance on the first request and reuses it afterwards. Each call
' passes the caller's control to SetDelegateControl, which replaces the stored control only when
' none is held or the held one is disposed. GetPollingSpeed maps each Speed value to a delay and
' wait pair, and StopPolling cancels the token source when one exists.
Imports System.Net.Http
Imports System.Threading
Imports Newtonsoft.Json
Public Structure PollingSpeed
    Property Delay As Double
    Property Wait As Double
End Structure

Class Assistant
    Implements IAssistant

    Private CancellationTokenSource As CancellationTokenSource
    Private DelegateControl As Control
    ReadOnly Property ConfigHandler As IConfigHandler(Of ConfigEntity) Implements IAssistant.ConfigHandler
    ReadOnly Property HttpClient As HttpClient Implements IAssistant.HttpClient
    ReadOnly Property LocalLicenseHandler As LocalLicenseHandler Implements IAssistant.LocalLicenseHandler
    ReadOnly Property OnLineLicenseHandler As OnLineLicenseHandler Implements IAssistant.OnLineLicenseHandler
    ''' <summary>
    ''' Order matters: ConfigHandler and OnLineLicenseHandler must be assigned before HttpClient,
    ''' because its creation reads the base address and the online license.
    ''' </summary>
    Friend Sub New()
        Me.ConfigHandler = ConfigurationFactory(Of ConfigEntity).CreateConfigHandler()
        Me.LocalLicenseHandler = New LocalLicenseHandler
        Me.OnLineLicenseHandler = New OnLineLicenseHandler
        Me.HttpClient = HttpClientFactory.CreateHttpClient(Me.ConfigHandler.GetBaseAddress, Me.OnLineLicenseHandler.ReadLicense)
    End Sub

    Sub StopPolling() Implements IAssistant.StopPolling
        CancellationTokenSource?.Cancel()
        Console.WriteLine("轮询已停止...")
    End Sub

    Public Sub SetDelegateControl(control As Control) Implements IAssistant.SetDelegateControl
        If DelegateControl Is Nothing Then
            DelegateControl = control
        ElseIf DelegateControl.IsDisposed Then
            DelegateControl = control
        End If
    End Sub
    ''' <summary>
    ''' Fast gives delay 10000 and wait 50000. The wait is five times the delay for Fast and Slow,
    ''' and four times for Medium.
    ''' </summary>
    Private Function GetPollingSpeed(selectedSpeed As Speed) As PollingSpeed
        Select Case selectedSpeed
            Case Speed.Fast
                Return New PollingSpeed With {.Delay = 10000, .Wait = 50000}
            Case Speed.Medium
                Return New PollingSpeed With {.Delay = 120000, .Wait = 480000}
            Case Speed.Slow
                Return New PollingSpeed With {.Delay = 300000, .Wait = 1500000}
        End Select
    End Function
    ''' <summary>
    ''' Uses a new LocalLicenseHandler rather than the LocalLicenseHandler property. It reads that
    ''' handler's license file, validates it against mac, and returns the result's IsValid.
    ''' </summary>
    Private Function IAssistant_Z_LocalModelcheck(ModelID As Integer, mac As String) As Boolean Implements IAssistant.Z_LocalModelcheck
        ModelShare.TDOVER = ModelID
        Dim aLocalLicenseHandler = New LocalLicenseHandler
        Dim isValid = aLocalLicenseHandler.GetLicenseValidationResultAsync(aLocalLicenseHandler.ReadLicense, mac).IsValid
        If isValid Then Return True
        Return False
    End Function
End Class
Public Class AssistantFactory
    Private Shared Assistant As IAssistant
    ''' <summary>
    ''' A Nothing control is still forwarded, and it is stored only when no live control is held.
    ''' </summary>
    Public Shared Function CreateAssistant(Optional ByVal control As Control = Nothing) As IAssistant
        If Assistant Is Nothing Then
            Assistant = New Assistant
        End If
        Assistant.SetDelegateControl(control)
        Return Assistant
    End Function

End Class
