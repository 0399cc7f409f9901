' Runs the trial login window: it fills the credential boxes from stored configuration, ensures a
' machine code is available, and posts the user id, password and machine code to "account/login".
' On success the response body is saved as the license and passed to HttpClientFactory.SetToken,
' then further user fields decide whether to stop or open the Upgradation dialog. One HttpClient,
' built in the constructor, serves every request the form makes.
Imports System.Net.Http

Public Class Try_LoginForm

    Private OnLineLicenseHandler As OnLineLicenseHandler
    Private ConfigHandler As IConfigHandler(Of MireTro.ConfigEntity)

    Private HttpClient As HttpClient
    Public Sub New()
        SetLanguage(Check_Language(), Me)

        ' 此调用是设计器所必需的。
        InitializeComponent()
        TDOVER = "try"

        OnLineLicenseHandler = New OnLineLicenseHandler()
        ConfigHandler = ConfigurationFactory(Of ConfigEntity).CreateConfigHandler
        ' The client is built once from the configured base address and the license read at
        ' construction time.
        HttpClient = HttpClientFactory.CreateHttpClient(ConfigHandler.GetBaseAddress, OnLineLicenseHandler.ReadLicense)
        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    Private Sub Button登录设置_Click(sender As Object, e As EventArgs) Handles Button登录设置.Click
        Using form_LoginSetting = New Try_LoginSetting()
            form_LoginSetting.ShowDialog()
        End Using
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Using form_PhoneReg = New Try_PhoneReg()
            form_PhoneReg.ShowDialog()
        End Using
    End Sub

    Private Sub LinkLabel注册_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel注册.LinkClicked
        System.Diagnostics.Process.Start("explorer.exe", 服务器列表URL)
    End Sub

    Private Sub LoginForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Protected Overrides Async Sub OnLoad(e As EventArgs)    '加载窗体的时候先检查网络设置，之后
        MyBase.OnLoad(e)
        UsernameTextBox.Text = ConfigHandler.ConfigEntity.UserName
        PasswordTextBox.Text = ConfigHandler.ConfigEntity.UserPassword
        NetCon()

        ' "Z_MC000" is treated as the unset value, so the machine code is computed only when
        ' nothing has set it yet.
        If Z_mc = "Z_MC000" Then
            Z_mc = Await 判断CPUorMAC()
        End If
        If Z_mc Is Nothing Then
            MsgBox(机器码获取存在问题, vbInformation, 提示)
            ' A missing machine code closes the form, because the login request needs it as its
            ' Mac field.
            Me.Close()
        End If
    End Sub

    Private Async Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        Try
            Dim loginUserModel = New LoginUserModel() With {.UID = UsernameTextBox.Text, .Password = PasswordTextBox.Text, .Mac = Z_mc}
            Dim response As HttpResponseMessage = Await HttpClient.PostAsJsonAsync("account/login", loginUserModel)

            If response.IsSuccessStatusCode Then
                Dim js = Await response.Content.ReadAsStringAsync
                OnLineLicenseHandler.SaveLicense(js)

                Dim Lan_password = Await 获取用户字段("Lan_password")

                ' A value of 2 stops here, after the license is saved but before the token is set
                ' or DialogResult becomes OK.
                If Lan_password = 2 Then
                    MsgBox(您已超过最大下载次数限制, vbInformation, 提示)
                    Exit Sub
                End If
                HttpClientFactory.SetToken(HttpClient, js)

                DialogResult = DialogResult.OK

                Dim EmailGet = Await 获取用户字段("Email")

                Dim UpdMain As Upgradation = New Upgradation(loginUserModel.UID, EmailGet)
                UpdMain.ShowDialog()
                ' Only a cancelled Upgradation dialog closes this form; any other result leaves it
                ' open.
                If (UpdMain.DialogResult = DialogResult.Cancel) Then
                    Me.Close()
                End If

            Else
                Dim errorCode As Object = response.StatusCode
                Dim errorText As Object = response.StatusCode.ToString
                Dim js = Await response.Content.ReadAsStringAsync
                Dim er_res = String.Join(vbNewLine, errorCode, errorText, js)
                ' Removes every "999" from the combined code, status name and body text, so each
                ' "999" in the server's message is dropped before display.
                Dim result_ad = Replace(er_res, 999, "")
                Throw New Exception(result_ad)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Any exception, whether from the network or the thrown status message, marks the
            ' dialog as cancelled after the message is shown.
            DialogResult = DialogResult.Cancel
        End Try


    End Sub
End Class
