' A trial-registration form that checks a phone number and an email address, asks the server for a
' verification code, and then registers with that code. Typing a phone number also fills the
' username field. A successful code request stores the server's response body in the shared BizId
' field. The register click sends BizId back, so a code must be requested before registering. The
' hash that SecurityHelper.ComputeHashSHA256 returns for the verification code is sent as the
' password.
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json

Public Class Try_PhoneReg
    ''' <summary>
    ''' Created in the constructor after InitializeComponent. If its HttpClient is Nothing, both
    ''' click handlers quietly exit without any message.
    ''' </summary>
    Private Assistant As IAssistant
    Public Sub New()
        LanguageHelper.SetLanguage(LanguageHelper.Check_Language(), Me)
        InitializeComponent()
        Assistant = AssistantFactory.CreateAssistant(Me)
    End Sub
    Private Sub TextBox手机号_TextChanged(sender As Object, e As EventArgs) Handles TextBox手机号.TextChanged
        ' Any manual edit to the username is overwritten the next time the phone number changes.
        TextBox用户名.Text = TextBox手机号.Text
    End Sub
    Private Sub PhoneReg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & "  " & ModelShare.完整版号
    End Sub

    Private Sub TextBox邮箱_Leave(sender As Object, e As EventArgs) Handles TextBox邮箱.Leave
        ' InStr returns 0 when there is no match, so a blocked entry found anywhere in the text
        ' clears the field, not only in the domain part.
        For Each ngemail As String In DiyEntity.NGEmail
            If InStr(TextBox邮箱.Text, ngemail) > 0 Then
                TextBox邮箱.Clear()
                MsgBox(Word_list.请查看禁用邮件列表, MsgBoxStyle.Information, Word_list.提示)
                Exit Sub
            End If
        Next
    End Sub

    Private Async Sub 获取验证码_Click(sender As Object, e As EventArgs) Handles Button获取验证码.Click
        Dim userRegisterModel = New UserRegisterModel
        userRegisterModel.Email = TextBox邮箱.Text
        userRegisterModel.Phone = TextBox手机号.Text
        userRegisterModel.UserName = TextBox用户名.Text
        Try
            ' Requires exactly 11 digits with an allowed three-digit prefix. For example,
            ' "13812345678" passes through 13[0-9] followed by eight digits, while "12012345678"
            ' fails. The phone number is not trimmed here, so a trailing space fails.
            If Not Regex.IsMatch(userRegisterModel.Phone, "^(13[0-9]|14[01456879]|15[0-35-9]|16[2567]|17[0-8]|18[0-9]|19[0-35-9])\d{8}$") Then
                Throw New Exception(Word_list.手机号码不合法)
            End If

            If Not Regex.IsMatch(userRegisterModel.Email, "^\w+([-+.]\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*$") Then
                Throw New Exception(Word_list.邮箱地址不合法)
            End If

            ' The button is disabled before the HttpClient check, so an early exit still reaches
            ' Finally, which re-enables it.
            Button获取验证码.Enabled = False

            If Assistant.HttpClient Is Nothing Then
                Exit Sub
            End If

            Dim response = Await Assistant.HttpClient.PostAsJsonAsync("account/verification-code", userRegisterModel)
            If response.IsSuccessStatusCode Then
                BizId = Await response.Content.ReadAsStringAsync()
                ' The button shows 60 down to 1, one value per second, and stays disabled until
                ' the loop ends and Finally restores it.
                Dim countdown As Integer = 60 ' 设置倒计时初始值

                While countdown > 0
                    Button获取验证码.Text = String.Format("{0}", countdown) + Word_list.秒后重新发送
                    countdown -= 1
                    Await Task.Delay(1000) ' 每秒更新一次按钮文本

                End While
            Else
                Dim err As Object = response.StatusCode
                MessageBox.Show(String.Join(vbNewLine, New Object() {err, Await response.Content.ReadAsStringAsync()}))
                Exit Sub
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Button获取验证码.Text = Word_list.获取验证码
            Button获取验证码.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Shared, so the value outlives this form instance. It stays Nothing until a code request
    ''' succeeds.
    ''' </summary>
    Private Shared BizId As String
    Private Async Sub Button注册试用_Click(sender As Object, e As EventArgs) Handles Button注册试用.Click
        Dim userRegisterModel = New UserRegisterModel
        userRegisterModel.Email = Trim(TextBox邮箱.Text)
        userRegisterModel.Password = SecurityHelper.ComputeHashSHA256(TextBox验证码.Text)
        userRegisterModel.Phone = Trim(TextBox手机号.Text)
        userRegisterModel.UserName = TextBox用户名.Text
        userRegisterModel.VerificationCode = TextBox验证码.Text
        userRegisterModel.BizId = BizId
        Try
            If Not Regex.IsMatch(userRegisterModel.Phone, "^(13[0-9]|14[01456879]|15[0-35-9]|16[2567]|17[0-8]|18[0-9]|19[0-35-9])\d{8}$") Then
                Throw New Exception(Word_list.手机号码不合法)
            End If

            If Not Regex.IsMatch(userRegisterModel.Email, "^\w+([-+.]\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*$") Then
                Throw New Exception(Word_list.邮箱地址不合法)
            End If

            ' Accepts one or more digits with no length limit. Unlike the phone and email, the
            ' code is never trimmed.
            If Not Regex.IsMatch(userRegisterModel.VerificationCode, "^\d+$") Then
                Throw New Exception(Word_list.验证码不合法)
            End If
            If Assistant.HttpClient Is Nothing Then
                Exit Sub
            End If

            Dim response = Await Assistant.HttpClient.PostAsJsonAsync("account/register", userRegisterModel)
            If response.IsSuccessStatusCode Then
                MsgBox(Word_list.验证码也是TDO登录密码, MsgBoxStyle.Information, Word_list.提示)
                MsgBox(Word_list.验证码也是TDO登录密码, MsgBoxStyle.Information, Word_list.提示)
                MsgBox(Word_list.验证码也是TDO登录密码, MsgBoxStyle.Information, Word_list.提示)
                MessageBox.Show(Word_list.注册成功您的手机验证码也是SWTDO登录密码)
                ' The form closes only on success. Failures leave it open, and the button state is
                ' not touched.
                Me.Close()
            Else
                Dim err As Object = response.StatusCode
                MessageBox.Show(String.Join(vbNewLine, New Object() {err, Await response.Content.ReadAsStringAsync()}))
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
