' Builds hardware-based machine codes from WMI data. GetSN returns the first non-null baseboard
' serial. GetCPU and GetCPU2 both read the first processor's ID, but GetCPU also hashes it with
' SHA-256. MCode joins the raw CPU ID and the serial. GetMachineCode and GetMachineCode2 hash the
' output of GetCPU or MCode again on a worker thread. Each reader shows a message box and returns
' Nothing on failure, and the callers pass that Nothing on instead of hashing it.
Imports System.Management
Imports System.Security.Cryptography
Imports System.Text

Public Class SecurityHelper


    Public Shared Function GetSN() As String
        ' This stays empty when no board reports a serial, so an empty string, not Nothing, is
        ' returned in that case.
        Dim mbInfo As String = String.Empty
        ' 使用WMI查询主板信息
        Try
            ' 创建一个ManagementObjectSearcher对象，用于查询WMI信息  
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_BaseBoard")
            ' 遍历查询结果，找到第一个SerialNumber不为空的主板信息类  
            For Each baseObj As ManagementObject In searcher.Get()
                ' 使用IsDBNull函数检查主板Sn是否为空  
                If Not IsDBNull(baseObj("SerialNumber")) Then
                    mbInfo = baseObj("SerialNumber").ToString()
                    ' Only the first board that reports a serial counts.
                    Exit For
                End If
            Next


            Return mbInfo
        Catch ex As Exception
            MsgBox("获取主板SN出错: " & ex.Message)
            ' Nothing signals failure, and MCode checks for it.
            Return Nothing
        End Try
    End Function

    Public Shared Function GetCPU() As String
        ' This is the fallback ID, kept when the collection holds no processor.
        Dim processorId As String = "0x0x00000000"

        Try
            Using CPU = New ManagementClass("Win32_Processor")
                Dim moc As ManagementObjectCollection = CPU.GetInstances()
                If moc Is Nothing Then Throw New Exception()
                For Each mo As ManagementObject In moc
                    Dim tmp = mo("Processorid")
                    ' A missing ID goes to the Catch and returns Nothing rather than falling back
                    ' to the default.
                    If tmp Is Nothing Then Throw New Exception()
                    processorId = tmp.ToString()
                    Exit For
                Next
            End Using

            ' This also replaces an empty ID string with the fallback before hashing.
            If String.IsNullOrEmpty(processorId) Then processorId = "0x0x00000000"

            ' Returns a 64-character uppercase hex digest, not the raw ID.
            Return ComputeHashSHA256(processorId)

        Catch ex As Exception
            MsgBox("获取CPUID出错: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Public Shared Function GetCPU2() As String
        Dim processorId As String = "0x0x00000000"

        Try
            Using CPU = New ManagementClass("Win32_Processor")
                Dim moc As ManagementObjectCollection = CPU.GetInstances()
                If moc Is Nothing Then Throw New Exception()
                For Each mo As ManagementObject In moc
                    Dim tmp = mo("Processorid")
                    If tmp Is Nothing Then Throw New Exception()
                    processorId = tmp.ToString()
                    Exit For
                Next
            End Using

            If String.IsNullOrEmpty(processorId) Then processorId = "0x0x00000000"

            ' Unlike GetCPU, this returns the raw ID, so the processor ID inside MCode's output is
            ' not hashed beforehand.
            Return processorId

        Catch ex As Exception
            MsgBox("获取CPUID出错: " & ex.Message)
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' 获取电脑机器码
    ''' </summary>
    ''' <returns>机器码</returns>
    Public Shared Function MCode() As String
        Dim cpu = GetCPU2()
        Dim sn = GetSN()
        ' If either part fails, the result is Nothing rather than a partial code.
        If cpu Is Nothing OrElse sn Is Nothing Then Return Nothing
        ' The raw CPU ID is followed directly by the serial, with no separator.
        Return cpu & sn
    End Function


    Public Shared Function ComputeHashSHA256(value As String) As String

        Dim hash As SHA256 = SHA256.Create()
        Dim bytes As Byte() = hash.ComputeHash(Encoding.UTF8.GetBytes(value))
        ' BitConverter writes dash-separated pairs, so bytes 0xAB, 0xCD become "AB-CD", and
        ' removing the dashes gives "ABCD"; 32 bytes yield 64 characters.
        Dim result As String = BitConverter.ToString(bytes)
        result = result.Replace("-", "")
        Return result
    End Function

    Public Shared Async Function GetMachineCode() As Task(Of String)
        Dim cpu = GetCPU()
        If cpu Is Nothing Then Return Nothing
        ' GetCPU already returns a digest, so this is a hash of a hash. The WMI read runs on the
        ' caller's thread, and only the hashing is moved off it.
        Return Await Task.Run(Function() ComputeHashSHA256(cpu))
    End Function

    Public Shared Async Function GetMachineCode2() As Task(Of String)
        Dim code = MCode()
        If code Is Nothing Then Return Nothing
        ' Hashing the concatenation gives a fixed 64-character code whatever the length of the
        ' serial.
        Return Await Task.Run(Function() ComputeHashSHA256(code))
    End Function
End Class
