' Shared helpers for the rest of the program: creating, moving, recycling and recursively cleaning
' files and folders; making file names usable; checking the network and, once per process, the
' system proxy; sending mail; reading the uninstall registry; and combining the Continueﾗｲセンス
' flags into module availability. The members are Shared, so values such as the last browsed
' folder, the proxy-checked flag and the sanitising-changed flag are one copy per process, seen by
' every caller. SendEMial only builds and sends its message after NetCon reports a connection.
' 判断CPUorMAC gets machine codes from SecurityHelper and tests them against the locally stored
' license.
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Net.Mail
Imports System.Net
Imports System.IO
Imports System.Net.Http
Imports System.Threading
Public Class ModelShare
    ''' <summary>
    ''' Returns True when the folder already exists or has just been created. If creation fails, it
    ''' shows the exception message and returns False, so callers should check the result before
    ''' writing into the folder.
    ''' </summary>
    Shared Function 如果路径不存在则创建路径(path As String) As Boolean
        If Not FolderExist(path) Then
            Try
                Directory.CreateDirectory(path)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Z_err12")
                Return False
            End Try
        End If
        Return True
    End Function
    ''' <summary>
    ''' Work chooses the action. "创建" creates the file only when it is absent and writes New文本内容
    ''' into it; an existing file is left untouched. "替换" reads the whole file, replaces every
    ''' occurrence of old文本内容 with New文本内容, and overwrites the file. Any other Work value, or a
    ''' missing file for "替换", does nothing.
    ''' </summary>
    Shared Sub Txt文本处理(Filepath As String, Work As String, old文本内容 As String, New文本内容 As String)
        Select Case Work
            Case "创建"
                If FileExist(Filepath) Then
                    Exit Sub
                Else
                    ' The stream from File.Create is disposed at once so that the append that
                    ' follows can open the same file.
                    File.Create(Filepath).Dispose()
                    My.Computer.FileSystem.WriteAllText(Filepath, New文本内容, True)
                End If
            Case "替换"
                If FileExist(Filepath) Then
                    Dim fs As New FileStream(Filepath, FileMode.Open)
                    Dim sr As New StreamReader(fs)
                    Dim myStr As String
                    myStr = sr.ReadToEnd()
                    ' Closing the reader also closes fs, and that has to happen before
                    ' WriteAllText reopens the same path to overwrite it.
                    sr.Close()
                    ' VB Replace changes every match, not only the first: "a-b-a" with old "a" and
                    ' new "x" gives "x-b-x".
                    myStr = Replace(myStr, old文本内容, New文本内容)
                    My.Computer.FileSystem.WriteAllText(Filepath, myStr, False)
                End If
        End Select
    End Sub
    Private Declare Function ShowWindow Lib "user32" Alias "ShowWindow" (ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean
    <DllImport("user32.dll")>
    Private Shared Function SetForegroundWindow(ByVal hWnd As IntPtr) As Boolean
    End Function
    Public Shared Property TDOVER As String = "1"
    Public Shared Property ServiceURL As String = "http://ucenter.example"
    ''' <summary>
    ''' Ngfuhao方法替换_有空格下划线处理 sets this on every call, to True when its output differs from its
    ''' input, so callers can read it to tell whether a name was changed.
    ''' </summary>
    Public Shared Property Ngfuhao方法替换_有空格下划线处理成功flag As Boolean = False
    Private Declare Function InternetGetConnectedState Lib "wininet.dll" (ByRef dwFlags As Integer, ByVal dwReserved As Integer) As Boolean
    ''' <summary>
    ''' Lets the proxy check run only once per process. 判断是否使用代理服务器 sets it on first entry, and
    ''' every later call returns an empty string straight away.
    ''' </summary>
    Public Shared Property 判断是否使用代理服务器flag As Boolean = False
    ''' <summary>
    ''' Created when the class is first used; 获取用户字段 replaces it with a new Assistant on each run.
    ''' </summary>
    Public Shared Assistant As IAssistant = AssistantFactory.CreateAssistant(Nothing)
    Public Shared errors As Integer
    Public Shared warnings As Integer
    Public Shared WasResolved As Boolean
    Public Shared LinkToProperty As Boolean
    Public Shared Stopflage As Boolean = False

    Public Shared Property Z_mc As String = "Z_MC000"
    Public Shared Property 完整版号 As String
    ''' <summary>
    ''' Holds the folder last confirmed in Shared浏览文件夹返回路径, so the next dialog opens there.
    ''' </summary>
    Public Shared Property 上次浏览文件夹位置 As String
    ''' <summary>
    ''' Builds a string of size characters, each picked at random from the 62 letters and digits in
    ''' allChar. A size of 0 or less returns an empty string.
    ''' </summary>
    Public Shared Function R随机字符串(ByVal size As Integer) As String
        Dim rd As New Random
        Dim allChar As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz1234567890"
        Dim sb As New StringBuilder
        Dim i As Integer
        Dim ss As Char
        For i = 0 To size - 1
            ' The upper bound of rd.Next is exclusive, so the index runs from 0 to allChar.Length
            ' - 1 and always hits a valid character.
            ss = allChar.Substring(rd.Next(0, allChar.Length), 1)
            sb.Append(ss)
        Next
        Return sb.ToString()

    End Function
#Region "  继续ﾗｲセンス"
    Public Shared Property Continueﾗｲセンス As Boolean = False
    Public Shared Property Onlineﾗｲセンス As Boolean = False
    Public Shared Property Continueﾗｲセンス3 As Boolean = False
    Public Shared Property Continueﾗｲセンス4 As Boolean = False
    Public Shared Property Continueﾗｲセンス5 As Boolean = False
    Public Shared Property Continueﾗｲセンス6 As Boolean = False
    Public Shared Property Continueﾗｲセンス7 As Boolean = False
    Public Shared Property Continueﾗｲセンス8 As Boolean = False
    Public Shared Property Continueﾗｲセンス9 As Boolean = False
    Public Shared Property Continueﾗｲセンス10 As Boolean = False
    Public Shared Property Continueﾗｲセンス11 As Boolean = False
    Public Shared Property Continueﾗｲセンス12 As Boolean = False
    Public Shared Property Continueﾗｲセンス13 As Boolean = False
    Public Shared Property Continueﾗｲセンス14 As Boolean = False
    Public Shared Property Continueﾗｲセンス15 As Boolean = False
    Public Shared Property Continueﾗｲセンス16 As Boolean = False
    Public Shared Property Continueﾗｲセンス17 As Boolean = False
    Public Shared Property Continueﾗｲセンス18 As Boolean = False
    Public Shared Property Continueﾗｲセンス19 As Boolean = False
    Public Shared Property Continueﾗｲセンス20 As Boolean = False


    ''' <summary>
    ''' Returns 1 when Continueﾗｲセンス is set and 0 otherwise.
    ''' </summary>
    Public Shared Function ModelEn_OnlyRge() As Integer
        If Not Continueﾗｲセンス Then Return 0
        Return 1
    End Function
    ''' <summary>
    ''' The nested Ifs amount to an Or: the result is True when any of Continueﾗｲセンス3, 5, 6, 8 or 10
    ''' is set.
    ''' </summary>
    Public Shared Function C端模块可用() As Boolean
        If Not Continueﾗｲセンス3 AndAlso Not Continueﾗｲセンス5 AndAlso Not Continueﾗｲセンス6 AndAlso Not Continueﾗｲセンス8 Then
            If Continueﾗｲセンス10 Then
                Return True
            Else
                Return False
            End If
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' True only when C端模块可用 is False and at least one of Continueﾗｲセンス4, 7 or 9 is set, so the two
    ''' checks are never both True. Example: with flags 3 and 4 both set, C端模块可用 gives True and this
    ''' gives False.
    ''' </summary>
    Public Shared Function U端模块可用() As Boolean
        If Not C端模块可用() Then
            If Not Continueﾗｲセンス4 AndAlso Not Continueﾗｲセンス7 Then
                If Continueﾗｲセンス9 Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return True
            End If
        Else
            Return False
        End If

    End Function

#End Region
    ''' <summary>
    ''' Shows a folder picker that starts at the last confirmed folder and returns the chosen path,
    ''' or Nothing if the user cancels. A confirmed choice also becomes the starting folder for the
    ''' next call.
    ''' </summary>
    Public Shared Function Shared浏览文件夹返回路径() As String
        Dim dlg1 As New FolderBrowserDialog()
        '设置属性
        If 上次浏览文件夹位置 Is Nothing Then
            上次浏览文件夹位置 = dlg1.SelectedPath
        Else
            dlg1.SelectedPath = 上次浏览文件夹位置
        End If
        '显示
        If dlg1.ShowDialog() = DialogResult.OK Then
            上次浏览文件夹位置 = dlg1.SelectedPath
            Return dlg1.SelectedPath
        Else
            Return Nothing
        End If

    End Function
    ''' <summary>
    ''' Sends a plain-text UTF-8 mail with low priority to a single recipient over an SSL SMTP
    ''' connection on port 25. AttachFile is attached only when it names an existing file. Returns
    ''' False without trying when NetCon finds no connection; otherwise a message box reports
    ''' whether the send succeeded.
    ''' </summary>
    Shared Function SendEMial(Title As String, Body As String, AttachFile As String, 发送给谁 As String) As Boolean
        If Not NetCon() Then Return False
        Dim yzpsw As String = "SMTP_PASSWORD_PLACEHOLDER"
        Dim smtpClient As New SmtpClient()
        smtpClient.EnableSsl = True
        smtpClient.DeliveryMethod = SmtpDeliveryMethod.Network
        smtpClient.Host = "smtpdm.aliyun.com"
        smtpClient.Port = 25
        smtpClient.Credentials = New NetworkCredential("system@notice.example", yzpsw)
        Dim mailMessage As New MailMessage()
        mailMessage.From = New MailAddress("system@notice.example")
        mailMessage.To.Add(发送给谁)
        mailMessage.Subject = Title
        mailMessage.Body = Body
        mailMessage.BodyEncoding = Encoding.UTF8
        mailMessage.IsBodyHtml = False
        mailMessage.Priority = MailPriority.Low
        If AttachFile IsNot Nothing Then
            If System.IO.File.Exists(AttachFile) Then
                Dim attachment = New Attachment(AttachFile)
                mailMessage.Attachments.Add(attachment)
            End If
        End If
        Try
            ' Any exception from the send ends in the failure message box, so the caller sees only
            ' False and never the exception.
            smtpClient.Send(mailMessage)
            MsgBox(Word_list.邮件发送成功, MsgBoxStyle.Information, Word_list.提示)
            Return True
        Catch ex As Exception
            MsgBox(Word_list.邮件发送失败, MsgBoxStyle.Information, Word_list.提示)
            Return False
        End Try
    End Function
    '文件处理
    Public Shared Function CNVK_CNVnoPath(Filename As String) As String
        ' Cuts the text from the last dot onward and keeps any directory part. For "report.v1.txt"
        ' the last dot is at position 10, so Left keeps 9 characters: "report.v1". The input must
        ' contain a dot.
        Dim lastDot As Integer = InStrRev(Filename, ".")
        CNVK_CNVnoPath = Left(Filename, lastDot - 1)
    End Function
    Public Shared Function CNVK_cnv(filepath As String) As String
        ' Returns the name with the directory and the last extension removed, e.g. "C:\a\b.tar.gz"
        ' gives "b.tar".
        CNVK_cnv = Path.GetFileNameWithoutExtension(filepath)
    End Function
    Public Shared Function CNVK(filepath As String) As String
        ' Returns the file name with its extension and without the directory.
        CNVK = Path.GetFileNameWithoutExtension(filepath) + Path.GetExtension(filepath)
    End Function
    Public Shared Function CNVK_P(filepath As String) As String
        CNVK_P = Path.GetDirectoryName(filepath)
    End Function
    ''' <summary>
    ''' 置顶窗口
    ''' </summary>
    ''' <param name="Name"></param>
    Public Shared Sub 置顶(Name As String)
        ' Only the first process with this name is used, and only if it has a main window;
        ' otherwise the call does nothing.
        Dim myProcess() As Process = System.Diagnostics.Process.GetProcessesByName(Name)
        If myProcess.Length > 0 Then
            Dim hWnd As IntPtr = myProcess(0).MainWindowHandle
            If Not hWnd.Equals(IntPtr.Zero) Then
                SetForegroundWindow(hWnd)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sends the file to the Recycle Bin and returns True, and also returns True when the file is
    ''' already absent. If deletion fails, for example because another program has the file open, it
    ''' shows the exception and returns False.
    ''' </summary>
    Public Shared Function DeleteFile(fpath As String) As Boolean
        If File.Exists(fpath) Then
            Try
                My.Computer.FileSystem.DeleteFile(fpath, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin, FileIO.UICancelOption.DoNothing)
                Return True
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, Word_list.文件占用无法清除)
                Return False
            End Try
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Sends the whole folder and its contents to the Recycle Bin if it exists; any exceptions
    ''' propagate to the caller.
    ''' </summary>
    Public Shared Sub DeleteFolder(folder As String)
        If Directory.Exists(folder) Then
            My.Computer.FileSystem.DeleteDirectory(folder, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin, FileIO.UICancelOption.DoNothing)
        End If
    End Sub
    ''' <summary>
    ''' Recursively removes empty subfolders under path, skipping 排除文件夹 and everything below it;
    ''' path itself is never deleted. The skip test is an exact string comparison, so 排除文件夹 must be
    ''' written in the same form that GetDirectories returns for path.
    ''' </summary>
    Public Shared Sub DeleteAllNothingDir(path As String, 排除文件夹 As String)
        Dim str_dirs() As String = System.IO.Directory.GetDirectories(path)
        Dim str_files() As String = System.IO.Directory.GetFiles(path)
        If str_dirs.Length > 0 Then
            Dim i As Int32 'Conjunto de directorios en el Folder o SubFolder
            For i = 0 To str_dirs.Length - 1
                If Not str_dirs(i) = 排除文件夹 Then
                    Try
                        ' Children are cleaned first, so a folder that held only empty folders is
                        ' empty by the recheck below and goes in the same pass. Example: with
                        ' a\b\c all empty, processing a removes c and then b.
                        If System.IO.Directory.GetDirectories(str_dirs(i)).Length > 0 Then
                            DeleteAllNothingDir(str_dirs(i), 排除文件夹)
                        End If
                        If System.IO.Directory.GetDirectories(str_dirs(i)).Length = 0 And System.IO.Directory.GetFiles(str_dirs(i)).Length = 0 Then
                            My.Computer.FileSystem.DeleteDirectory(str_dirs(i), Microsoft.VisualBasic.FileIO.DeleteDirectoryOption.DeleteAllContents)
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Does nothing if the folder is missing. Files are recycled one at a time through DeleteFile,
    ''' which reports locked files itself; then subfolders are handled depth first, and DeleteFolder
    ''' removes what remains.
    ''' </summary>
    Public Shared Sub 删除文件夹及子目录子文件(FolderPath As String)
        If Not FolderExist(FolderPath) Then Exit Sub
        Dim str_files() As String = System.IO.Directory.GetFiles(FolderPath)
        Dim str_dirs() As String = System.IO.Directory.GetDirectories(FolderPath)
        For Each filePath As String In str_files
            DeleteFile(filePath)
        Next
        For Each subFolder As String In str_dirs
            删除文件夹及子目录子文件(subFolder)
        Next
        DeleteFolder(FolderPath)
    End Sub
    '判断文件夹和文件是否存在
    Public Shared Function FolderExist(Str_Path As String) As Boolean
        FolderExist = Directory.Exists(Str_Path)
    End Function
    Public Shared Function FileExist(Str_File As String) As Boolean
        FileExist = File.Exists(Str_File)
    End Function
    Public Shared Sub Z_moveFile(OldPath As String, NewPath As String)
        ' Moves the file only when the source exists. Because of ThrowException, cancelling in the
        ' error dialog raises an exception.
        If FileExist(OldPath) Then My.Computer.FileSystem.MoveFile(OldPath, NewPath, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
    End Sub
    'Get the system internetConnectionState
    Shared Function NetCon() As Boolean
        ' flag receives connection details that are not used; only the Boolean result matters.
        ' When connected, the one-time proxy check against ServiceURL runs before True is
        ' returned.
        Dim flag As Integer = 0
        If InternetGetConnectedState(flag, 0) Then
            判断是否使用代理服务器(ServiceURL)
            Return True
        Else
            MsgBox(Word_list.未连接网络, MsgBoxStyle.Information, Word_list.提示)
            Return False
        End If
    End Function
    ''' <summary>
    ''' Asks the system proxy settings how ip would be reached. If a proxy applies, it shows the
    ''' proxy address as a warning and returns it; otherwise it returns an empty string. The flag is
    ''' set before the lookup, so the lookup is attempted at most once per process.
    ''' </summary>
    Public Shared Function 判断是否使用代理服务器(ip As String) As String
        If 判断是否使用代理服务器flag Then Return ""
        判断是否使用代理服务器flag = True
        Dim proxy As IWebProxy
        proxy = WebRequest.GetSystemWebProxy()
        If proxy.IsBypassed(New Uri(ip)) Then
            Return ""
        Else
            Dim tmpproxy As Uri
            tmpproxy = proxy.GetProxy(New Uri(ip))
            MsgBox(Word_list.正在使用代理服务器 + tmpproxy.ToString(), MsgBoxStyle.Information, Word_list.警告)


            Return tmpproxy.ToString()
        End If
    End Function



    '设置文件名不可用的符号
    Public Shared Sub Ngfuhao方法警告并提示(ByRef kk As String)
        ' When kk contains a character that is not allowed in Windows file names, it clears kk in
        ' place and lists the forbidden characters to the user. A valid name is left as it is.
        If Not Ngfuhao方法警告(kk) Then
            kk = String.Empty
            MsgBox(Word_list.不可使用以下符号 & vbLf & "\、/、:、*、?、" & Chr(34) & "、<、>、|", MsgBoxStyle.Information)
        End If
    End Sub
    Public Shared Function Ngfuhao方法警告(kk As String) As Boolean
        ' Chr(92) is the backslash. The list is joined with "、" and split back into nine
        ' single-character strings. InStr returns a position, and any nonzero position counts as
        ' True.
        Dim Temp_fuhao() As String = Split(Chr(92) & "、/、:、*、?、" & Chr(34) & "、<、>、|", "、")
        For Each ss As String In Temp_fuhao
            If InStr(kk, ss) Then
                Return False
            End If
        Next
        Return True
    End Function

    '设置文件名不可用的符号去掉
    Public Shared Function Ngfuhao方法替换_有空格下划线处理(kk As String) As String
        ' First tightens common spacing (", " to ",", " x " to "x", " - " to "-") and turns angle
        ' brackets into parentheses. Then it replaces each of \ / : * ? " | space and underscore
        ' with "-". Example: "A_B C" becomes "A_B-C" after the space pass and "A-B-C" after the
        ' underscore pass.
        Dim TEMP As String = Replace(kk, ", ", ",")
        TEMP = Replace(TEMP, " x ", "x")
        TEMP = Replace(TEMP, " x ", "x")
        TEMP = Replace(TEMP, " - ", "-")
        TEMP = Replace(TEMP, "<", "(")
        TEMP = Replace(TEMP, ">", ")")
        Dim Temp_fuhao() As String = Split("\、/、:、*、?、" & Chr(34) & "、|、 、_", "、")
        For Each ss As String In Temp_fuhao
            If InStr(TEMP, ss) Then
                TEMP = Replace(TEMP, ss, "-")
                ' Removes one hyphen from the end, so a trailing symbol disappears instead of
                ' turning into "-": "file?" gives "file". The check runs only when a symbol was
                ' found, and it also removes a hyphen that was already at the end of the input.
                If InStrRev(TEMP, "-") = Len(TEMP) Then
                    TEMP = Left(TEMP, Len(TEMP) - 1)
                End If
            End If
        Next
        ' The comparison is with the original input, so a name changed only by the spacing or
        ' bracket steps also sets the flag to True.
        If TEMP = kk Then
            Ngfuhao方法替换_有空格下划线处理成功flag = False
        Else
            Ngfuhao方法替换_有空格下划线处理成功flag = True

        End If

        Return TEMP
    End Function
    '设置文件名不可用的符号去掉
    Public Shared Function Ngfuhao方法替换_无空格下划线处理(kk As String) As String
        ' Works like the variant above, but keeps spaces and underscores, skips the spacing rules,
        ' and leaves the shared flag untouched.
        kk = Replace(kk, "<", "(")
        kk = Replace(kk, ">", ")")
        Dim Temp_fuhao() As String = Split("\、/、:、*、?、" & Chr(34) & "、|", "、")
        For Each ss As String In Temp_fuhao
            If InStr(kk, ss) Then
                kk = Replace(kk, ss, "-")
                If InStrRev(kk, "-") = Len(kk) Then
                    kk = Left(kk, Len(kk) - 1)
                End If
            End If
        Next
        Return kk
    End Function
    '获取软件安装路径，正常情况下，我们在安装软件的同时，windows系统会自动在注册表里，创建有关安装软件的一些“固化”信息。
    Public Shared Function SoftPath_Check(SoftName As String) As String
        ' Scans the machine-wide uninstall entries for the first one whose DisplayName contains
        ' SoftName, case-sensitively, and returns its InstallLocation. The result is Nothing when
        ' no entry matches, and can also be Nothing when the matching entry has no location.
        Dim RegPath As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
        Using RegKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(RegPath)
            Dim SubKeyNameArr() As String = RegKey.GetSubKeyNames()
            For Each SubKeyName As String In SubKeyNameArr
                Using SubKey As Microsoft.Win32.RegistryKey = RegKey.OpenSubKey(SubKeyName)
                    Dim DisplayName As String = DirectCast(SubKey.GetValue("DisplayName"), String)
                    If Not String.IsNullOrEmpty(DisplayName) AndAlso DisplayName.Contains(SoftName) Then
                        Dim Location As String = DirectCast(SubKey.GetValue("InstallLocation"), String)
                        Return Location
                    End If
                End Using
            Next
        End Using
        Return Nothing
    End Function

    ''' <summary>
    ''' Fetches the current user from the users/user endpoint, reads it as ServiceUserEntity, and
    ''' returns the value of the property whose name equals 字段名 exactly. A failed status, an unknown
    ''' field name or an exception gives Nothing.
    ''' </summary>
    Public Shared Async Function 获取用户字段(ByVal 字段名 As String) As Task(Of String)
        Dim User As ServiceUserEntity '本地用户对象 用来保存和处理服务器上查询到的数据
        Dim properties() As Reflection.PropertyInfo
        Dim Thisproperty As Reflection.PropertyInfo
        ' Replaces the shared Assistant, so any other code that reads ModelShare.Assistant
        ' afterwards gets this new instance.
        Assistant = New Assistant
        Try
            Dim response As HttpResponseMessage = Await Assistant.HttpClient.GetAsync("users/user")
            If response.IsSuccessStatusCode Then
                User = Await response.Content.ReadFromJsonAsync(Of ServiceUserEntity)()
            Else

                Return Nothing
            End If
            If User Is Nothing Then
                Return False
            End If
            properties = User.GetType.GetProperties()
            For Each Thisproperty In properties
                If Thisproperty.Name = 字段名 Then
                    Return Thisproperty.GetValue(User)
                End If
            Next
            Return Nothing
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    ''' <summary>
    ''' Finds which machine code the stored license matches. The GetMachineCode2 code is tried
    ''' first, then the GetMachineCode code, and the first one that validates is returned. When
    ''' neither validates, the GetMachineCode2 code is returned, and Nothing when that code is
    ''' Nothing.
    ''' </summary>
    Public Shared Async Function 判断CPUorMAC() As Task(Of String)
        Dim licenseHandler As New LocalLicenseHandler
        Dim machineCode = Await SecurityHelper.GetMachineCode2()
        If machineCode Is Nothing Then Return Nothing
        If licenseHandler.GetLicenseValidationResultAsync(licenseHandler.ReadLicense(), machineCode).IsValid Then
            Return machineCode
        End If
        Dim machineCodeLocal = Await SecurityHelper.GetMachineCode() '验证是否是离线以前的本地授权
        If licenseHandler.GetLicenseValidationResultAsync(licenseHandler.ReadLicense(), machineCodeLocal).IsValid Then
            Return machineCodeLocal
        Else
            Return machineCode
        End If
    End Function
    ''' <summary>
    ''' Waits for the timed check but discards its Boolean result, so callers learn only that it has
    ''' finished.
    ''' </summary>
    Public Shared Async Function 异步方法判断文件存在(Str_File As String) As Task
        '调用异步方法检查文件是否存在
        Await CheckFileExistsWithTimeout(Str_File)
    End Function
    ''' <summary>
    ''' Runs File.Exists on a thread-pool thread and returns its result, or False if the task is
    ''' cancelled. The one-second token can only stop the delegate from starting; once File.Exists
    ''' is running, its result is awaited.
    ''' </summary>
    Public Shared Async Function CheckFileExistsWithTimeout(filePath As String) As Task(Of Boolean)
        ' 创建一个Timeout为一秒的CancellationTokenSource对象
        Dim cts As New CancellationTokenSource(1000)
        ' 创建一个局部函数，该函数将会在单独的线程中进行耗时任务
        Dim checkFileExists As Func(Of Boolean) = Function() As Boolean
                                                      Return System.IO.File.Exists(filePath)

                                                  End Function

        Try
            ' 在单独的线程中异步执行耗时任务，同时设置取消令牌
            Return Await Task.Run(checkFileExists, cts.Token)
        Catch ex As OperationCanceledException
            ' 如果任务被取消，则返回false
            Return False
        Finally
            ' 无论任务是否被取消，都要释放CancellationTokenSource对象
            cts.Dispose()
        End Try
    End Function
End Class
