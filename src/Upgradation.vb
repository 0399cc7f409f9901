' Lists upgrade versions from the server and downloads the chosen version's files into a folder
' the user picks. On load, RefreshData gets the version list through the assistant's HttpClient
' and binds it to the list box as strings. The download button parses the selected string back
' into a Version and passes it to DownloadFiles. DownloadFiles fetches the file names, saves each
' file under a subfolder named after the version, and then opens that folder. CombineInsideFolder
' keeps each saved file inside that subfolder.
Imports System.IO
Imports System.Net.Http
Imports System.Net.Http.Headers

Public Class Upgradation
    Private Assistant As IAssistant
    Private UPhone As String
    Private UEmail As String
    Public Sub New(Phone As String, Email As String)
        SetLanguage(Check_Language(), Me)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' Assistant supplies the HttpClient for every request in this form, so it must be set
        ' before the Load handler runs.
        Assistant = CreateAssistant(Me)
        UPhone = Phone
        UEmail = Email
    End Sub
    '重写OnLoad方法
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("explorer.exe", 防火墙为何报警URL)
    End Sub

    ''' <summary>
    ''' Exceptions are caught here because one escaping an Async Sub handler reaches no caller.
    ''' </summary>
    Private Async Sub Upgradation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Await RefreshData()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Async Sub Button下载_Click(sender As Object, e As EventArgs) Handles Button下载.Click
        Dim 选择的文件夹 As String
        Dim 版本号 As String
        '浏览文件夹返回路径
        选择的文件夹 = Shared浏览文件夹返回路径()
        ' VB treats a string compared with Nothing as empty, so both Nothing and "" skip the
        ' download.
        If 选择的文件夹 <> Nothing Then
            Me.ProgressBar1.Visible = True
            Me.ProgressBar1.Style = ProgressBarStyle.Marquee
            Try
                If ListBox1.SelectedItem IsNot Nothing Then
                    Button下载.Enabled = False
                    '阻止点击
                    版本号 = ListBox1.SelectedItem.ToString
                    ' The list holds Version.ToString results, so parsing round-trips them:
                    ' "1.2.3" becomes the URL "upgradation/1.2.3".
                    Await DownloadFiles(选择的文件夹, Version.Parse(版本号))
                    ProgressBar1.Style = ProgressBarStyle.Blocks
                    Me.ProgressBar1.Visible = False
                    ' The form closes whenever DownloadFiles returns without throwing, whether its
                    ' result is True or False.
                    Me.Close()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                ' The bar stops and the button is enabled again, so the user can retry.
                Me.ProgressBar1.Visible = False
                Button下载.Enabled = True
            End Try
        End If

    End Sub

    Private Async Function DownloadFiles(FolderPath As String, version As Version) As Task(Of Boolean)
        Dim response As HttpResponseMessage = Await Assistant.HttpClient.GetAsync($"upgradation/{version}")
        If response.IsSuccessStatusCode Then
            Dim sourceInfo As DirectoryInfo = Nothing
            ' The server returns a JSON array of names, and each name forms a per-file URL.
            Dim filenames = Await response.Content.ReadFromJsonAsync(Of String())()
            For Each filename As String In filenames
                Dim fileresponse As HttpResponseMessage = Await Assistant.HttpClient.GetAsync($"upgradation/{version}/{filename}")
                If fileresponse.IsSuccessStatusCode Then
                    Dim stream As Stream = Await fileresponse.Content.ReadAsStreamAsync()
                    ' CreateDirectory returns the existing folder if it is already there, so
                    ' repeating it for each file is harmless.
                    sourceInfo = Directory.CreateDirectory(Path.Combine(FolderPath, version.ToString))
                    ' The local name comes from the response's Content-Disposition filename* value
                    ' rather than the listed name.
                    Dim localFileStream As FileStream = File.Create(CombineInsideFolder(sourceInfo.FullName, fileresponse.Content.Headers.ContentDisposition.FileNameStar))
                    Using localFileStream
                        Await stream.CopyToAsync(localFileStream)
                    End Using
                    Txt文本处理(sourceInfo.FullName & "\" & SWTDO安装引导文件名 & ".txt", "创建", Nothing, 安装引导文本)
                    '尝试对服务器进行首次回炉处理
                    Dim userPassword = Await 获取用户字段("Lan_password")
                    If userPassword Is Nothing Then
                        Await Assistant.HttpClient.PostAsync("users/CompleteFirstDownload1", Nothing)
                    Else
                        Await Assistant.HttpClient.PostAsync("users/CompleteFirstDownload2", Nothing)
                    End If
                Else
                    ' A failed file is logged and skipped, and the loop carries on with the rest.
                    Console.WriteLine(String.Join(vbCrLf, fileresponse.StatusCode, fileresponse.Content.ReadAsStringAsync().Result))
                    Continue For
                End If
            Next
            ' The folder opens only if at least one file was saved; otherwise the function returns
            ' False.
            If sourceInfo IsNot Nothing Then
                Process.Start("explorer.exe", sourceInfo.FullName)    '打开文件资源管理器的指定文件夹
                Return True
            End If
        Else
            MessageBox.Show(String.Join(vbCrLf, response.StatusCode, response.Content.ReadAsStringAsync().Result))
        End If
        Return False
    End Function

    Private Shared Function CombineInsideFolder(baseFolder As String, fileName As String) As String
        ' The trailing separator stops sibling folders from matching: with base "C:\d\1.0\", the
        ' path "C:\d\1.0x\f" fails the prefix check.
        Dim basePath As String = Path.GetFullPath(baseFolder).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        Dim fullPath As String = Path.GetFullPath(Path.Combine(basePath, fileName))
        ' A name like "..\x" resolves outside the base, and the thrown error surfaces in the
        ' button handler's message box.
        If Not fullPath.StartsWith(basePath, StringComparison.OrdinalIgnoreCase) Then
            Throw New IOException("File name points outside the target folder: " & fileName)
        End If
        Return fullPath
    End Function

    Private Async Function RefreshData() As Task
        Dim response As HttpResponseMessage = Await Assistant.HttpClient.GetAsync("upgradation/versions")
        If response.IsSuccessStatusCode Then
            Dim versions = Await response.Content.ReadFromJsonAsync(Of Version())()
            ' Versions are bound as strings, and the button handler parses them back.
            ListBox1.DataSource = versions.Select(Function(x) x.ToString).ToArray
        Else
            MessageBox.Show(String.Join(vbCrLf, response.StatusCode, response.Content.ReadAsStringAsync().Result))
        End If
    End Function

End Class
