' Stand-in for the maker's web service, which is not to be had: accounts (verification code by text
' message, trial registration, login), the user record with its download count, and the installer
' versions to download. Run with mono: AccountService.exe PORT FILES-FOLDER USERS-FILE. It listens
' on 127.0.0.1:PORT under /api/{language}/, keeps its users in USERS-FILE (JSON, read at its start
' when it exists and written after each change to a user; codes and tokens stay in memory), prints
' each request and prints the verification code in place of the text message. Each sub-folder of
' FILES-FOLDER is a version.
Imports System.IO
Imports System.Net
Imports System.Security
Imports System.Text
Imports MireTro
Imports Newtonsoft.Json

Module AccountService
    Private ReadOnly Codes As New Dictionary(Of String, Tuple(Of String, String))
    Private ReadOnly Users As New List(Of ServiceUserEntity)
    Private ReadOnly Tokens As New Dictionary(Of String, ServiceUserEntity)
    Private ReadOnly Random As New Random()
    Private Files As String
    Private UsersFile As String

    Sub Main(args As String())
        Files = Path.GetFullPath(args(1))
        UsersFile = Path.GetFullPath(args(2))
        If File.Exists(UsersFile) Then Users.AddRange(JsonConvert.DeserializeObject(Of List(Of ServiceUserEntity))(File.ReadAllText(UsersFile)))
        Dim listener As New HttpListener()
        listener.Prefixes.Add($"http://127.0.0.1:{Integer.Parse(args(0))}/")
        listener.Start()
        Console.WriteLine($"listening on {listener.Prefixes.First()}, serving {Files}")
        While True
            Dim context = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Reply(context, 500, ex.Message)
            End Try
            Console.WriteLine($"{context.Request.HttpMethod} {context.Request.Url.AbsolutePath} {context.Response.StatusCode}")
        End While
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim parts = context.Request.Url.AbsolutePath.Trim("/"c).Split("/"c).Select(AddressOf Uri.UnescapeDataString).ToArray()
        If parts.Length < 3 OrElse parts(0) <> "api" Then
            Reply(context, 404, "Not found")
            Return
        End If
        Dim route = String.Join("/", parts.Skip(2))
        Select Case context.Request.HttpMethod & " " & parts(2)
            Case "POST account"
                Select Case route
                    Case "account/verification-code" : SendCode(context)
                    Case "account/register" : Register(context)
                    Case "account/login" : Login(context)
                    Case Else : Reply(context, 404, "Not found")
                End Select
            Case "GET users", "POST users"
                Dim user As ServiceUserEntity = Nothing
                Dim token = If(context.Request.Headers("Authorization"), "").Replace("Bearer ", "")
                If Not Tokens.TryGetValue(token, user) Then
                    Reply(context, 401, "Please log in.")
                ElseIf route = "users/user" Then
                    Reply(context, 200, JsonConvert.SerializeObject(user), "application/json")
                ElseIf route = "users/CompleteFirstDownload1" OrElse route = "users/CompleteFirstDownload2" Then
                    user.Lan_password = route.Last()
                    SaveUsers()
                    Reply(context, 200, "")
                Else
                    Reply(context, 404, "Not found")
                End If
            Case "GET upgradation"
                Download(context, parts.Skip(3).ToArray())
            Case Else
                Reply(context, 404, "Not found")
        End Select
    End Sub

    Private Sub SendCode(context As HttpListenerContext)
        Dim model = Read(Of UserRegisterModel)(context)
        Dim code = Random.Next(0, 1000000).ToString("D6")
        Dim bizId = Guid.NewGuid().ToString("N")
        Codes(bizId) = New Tuple(Of String, String)(model.Phone, code)
        Console.WriteLine($"verification code for {model.Phone}: {code}")
        Reply(context, 200, bizId)
    End Sub

    Private Sub Register(context As HttpListenerContext)
        Dim model = Read(Of UserRegisterModel)(context)
        Dim issued As Tuple(Of String, String) = Nothing
        If model.BizId Is Nothing OrElse Not Codes.TryGetValue(model.BizId, issued) OrElse
           issued.Item1 <> model.Phone OrElse issued.Item2 <> model.VerificationCode Then
            Reply(context, 400, "The verification code does not match this phone.")
        ElseIf Users.Any(Function(u) u.UserName = model.UserName) Then
            Reply(context, 400, "This user name is already registered.")
        Else
            Codes.Remove(model.BizId)
            Users.Add(New ServiceUserEntity With {.ID = Users.Count + 1, .UserName = model.UserName, .Phone = model.Phone,
                      .Email = model.Email, .Password = model.Password, .Logins = New List(Of ServiceLoginEntity)})
            SaveUsers()
            Reply(context, 200, "")
        End If
    End Sub

    Private Sub Login(context As HttpListenerContext)
        Dim model = Read(Of LoginUserModel)(context)
        Dim user = Users.FirstOrDefault(Function(u) u.UserName = model.UID)
        If user Is Nothing OrElse Sha256(If(model.Password, "")) <> user.Password Then
            Reply(context, 401, "Wrong user name or password.")
            Return
        End If
        user.Logins.Add(New ServiceLoginEntity With {.UserID = user.ID, .MachineCode = model.Mac, .LoginDate = DateTime.Now})
        SaveUsers()
        Dim token = Guid.NewGuid().ToString("N")
        Tokens(token) = user
        Reply(context, 200, token)
    End Sub

    ''' <summary>versions; {version}: its file names; {version}/{file}: the file as an attachment.</summary>
    Private Sub Download(context As HttpListenerContext, names As String())
        Dim versions = Directory.GetDirectories(Files).Select(AddressOf Path.GetFileName).ToArray()
        If names.Length = 1 AndAlso names(0) = "versions" Then
            Reply(context, 200, JsonConvert.SerializeObject(versions), "application/json")
            Return
        End If
        If names.Length = 0 OrElse names.Length > 2 OrElse Not versions.Contains(names(0)) Then
            Reply(context, 404, "No such version.")
            Return
        End If
        Dim folder = Path.Combine(Files, names(0))
        Dim fileNames = Directory.GetFiles(folder).Select(AddressOf Path.GetFileName).ToArray()
        If names.Length = 1 Then
            Reply(context, 200, JsonConvert.SerializeObject(fileNames), "application/json")
        ElseIf Not fileNames.Contains(names(1)) Then
            Reply(context, 404, "No such file.")
        Else
            Dim bytes = File.ReadAllBytes(Path.Combine(folder, names(1)))
            context.Response.AddHeader("Content-Disposition", "attachment; filename*=UTF-8''" & Uri.EscapeDataString(names(1)))
            Reply(context, 200, bytes, "application/octet-stream")
        End If
    End Sub

    ''' <summary>Writes the users to USERS-FILE, leaving out empty and default values.</summary>
    Private Sub SaveUsers()
        File.WriteAllText(UsersFile, JsonConvert.SerializeObject(Users, Formatting.Indented,
                          New JsonSerializerSettings With {.DefaultValueHandling = DefaultValueHandling.Ignore}))
    End Sub

    Private Function Read(Of T)(context As HttpListenerContext) As T
        Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
            Return JsonConvert.DeserializeObject(Of T)(reader.ReadToEnd())
        End Using
    End Function

    Private Function Sha256(text As String) As String
        Using hash = Cryptography.SHA256.Create()
            Return String.Concat(hash.ComputeHash(Encoding.UTF8.GetBytes(text)).Select(Function(b) b.ToString("X2")))
        End Using
    End Function

    Private Sub Reply(context As HttpListenerContext, status As Integer, body As String, Optional type As String = "text/plain; charset=utf-8")
        Reply(context, status, Encoding.UTF8.GetBytes(body), type)
    End Sub

    Private Sub Reply(context As HttpListenerContext, status As Integer, body As Byte(), type As String)
        context.Response.StatusCode = status
        context.Response.ContentType = type
        context.Response.ContentLength64 = body.Length
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
    End Sub
End Module
