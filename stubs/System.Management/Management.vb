' Stand-in for Windows' System.Management (WMI), which Mono does not implement. It holds only what
' SecurityHelper calls, shaped as the real assembly is, and answers the two WMI classes the program
' asks for from this machine: Win32_BaseBoard.SerialNumber and Win32_Processor.ProcessorId.
Imports System.ComponentModel
Imports System.IO
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class ManagementBaseObject
        Inherits Component
        Private ReadOnly Values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(values As IDictionary(Of String, Object))
            If values IsNot Nothing Then
                For Each pair In values
                    Me.Values(pair.Key) = pair.Value
                Next
            End If
        End Sub

        ''' <summary>WMI property names are not case-sensitive; an unknown one throws.</summary>
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                ' An unknown name throws KeyNotFoundException from the dictionary here, where the
                ' real class throws ManagementException.
                Return Values(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObject
        Inherits ManagementBaseObject
        Friend Sub New(values As IDictionary(Of String, Object))
            MyBase.New(values)
        End Sub
    End Class

    Public Class ManagementClass
        Inherits ManagementObject
        Private ReadOnly ClassName As String

        Public Sub New(path As String)
            MyBase.New(Nothing)
            ClassName = path
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            ' Instances come from ThisMachine rather than WMI, so a class other than the two it
            ' knows throws ArgumentException, where the real class throws ManagementException.
            Return New ManagementObjectCollection(ThisMachine.Instances(ClassName))
        End Function
    End Class

    Public Class ManagementObjectSearcher
        Inherits Component
        Private ReadOnly Query As String

        Public Sub New(queryString As String)
            Query = queryString
        End Sub

        ''' <summary>Reads the class name from a "SELECT … FROM class" query.</summary>
        Public Function [Get]() As ManagementObjectCollection
            ' Only the class after FROM is used: the selected properties and any WHERE clause are
            ' ignored, unlike WMI, which filters instances by the WHERE clause.
            Dim found = Regex.Match(Query, "\bFROM\s+(\w+)", RegexOptions.IgnoreCase)
            If Not found.Success Then Throw New ArgumentException("Unsupported query: " & Query)
            Return New ManagementObjectCollection(ThisMachine.Instances(found.Groups(1).Value))
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements ICollection, IEnumerable, IDisposable
        Private ReadOnly Items As List(Of ManagementBaseObject)

        Friend Sub New(items As IEnumerable(Of ManagementBaseObject))
            Me.Items = items.ToList()
        End Sub

        Public ReadOnly Property Count As Integer Implements ICollection.Count
            Get
                Return Items.Count
            End Get
        End Property

        Public ReadOnly Property IsSynchronized As Boolean Implements ICollection.IsSynchronized
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property SyncRoot As Object Implements ICollection.SyncRoot
            Get
                Return Me
            End Get
        End Property

        Public Sub CopyTo(array As Array, index As Integer) Implements ICollection.CopyTo
            CType(Items, ICollection).CopyTo(array, index)
        End Sub

        Public Function GetEnumerator() As ManagementObjectEnumerator
            Return New ManagementObjectEnumerator(Items)
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

        ''' <summary>
        ''' Empty here; the real collection releases its underlying WMI enumerator on Dispose.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Public Class ManagementObjectEnumerator
            Implements IEnumerator, IDisposable
            Private ReadOnly Items As List(Of ManagementBaseObject)
            Private Index As Integer = -1

            Friend Sub New(items As List(Of ManagementBaseObject))
                Me.Items = items
            End Sub

            Public ReadOnly Property Current As ManagementBaseObject
                Get
                    Return Items(Index)
                End Get
            End Property

            Private ReadOnly Property Current1 As Object Implements IEnumerator.Current
                Get
                    Return Current
                End Get
            End Property

            Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
                Index += 1
                Return Index < Items.Count
            End Function

            Public Sub Reset() Implements IEnumerator.Reset
                Index = -1
            End Sub

            Public Sub Dispose() Implements IDisposable.Dispose
            End Sub
        End Class
    End Class

    ''' <summary>The WMI instances this stand-in answers, read from Linux's own files.</summary>
    Friend Module ThisMachine
        Function Instances(className As String) As IEnumerable(Of ManagementBaseObject)
            Select Case className.ToLowerInvariant()
                Case "win32_baseboard"
                    Return {New ManagementObject(New Dictionary(Of String, Object) From {{"SerialNumber", BoardSerial()}})}
                ' One instance from the first matching lines of /proc/cpuinfo, where WMI gives one
                ' Win32_Processor instance per processor socket.
                Case "win32_processor"
                    Return {New ManagementObject(New Dictionary(Of String, Object) From {{"ProcessorId", ProcessorId(File.ReadAllText("/proc/cpuinfo"))}})}
                Case Else
                    Throw New ArgumentException("Unsupported WMI class: " & className)
            End Select
        End Function

        ''' <summary>Empty when the firmware gives none or it may not be read.</summary>
        Function BoardSerial() As String
            Try
                Return File.ReadAllText("/sys/class/dmi/id/board_serial").Trim()
            Catch ex As Exception
                Return ""
            End Try
        End Function

        ''' <summary>
        ''' As Windows gives it: on x86 the CPUID leaf 1 feature bits (EDX, from the flags) then its
        ''' signature (EAX, from family, model and stepping); on Arm the main ID register's fields.
        ''' </summary>
        Function ProcessorId(cpuinfo As String) As String
            Dim field = Function(name As String) As String
                            Dim m = Regex.Match(cpuinfo, "^" & name & "\s*:\s*(.*)$", RegexOptions.Multiline)
                            Return If(m.Success, m.Groups(1).Value.Trim(), "")
                        End Function
            Dim number = Function(name As String) As Integer
                             Dim text = field(name)
                             If text.StartsWith("0x") Then Return Convert.ToInt32(text.Substring(2), 16)
                             Return If(text = "", 0, CInt(text))
                         End Function
            If field("CPU implementer") <> "" Then
                Dim arm = (number("CPU implementer") << 24) Or (number("CPU variant") << 20) Or (15 << 16) Or
                          (number("CPU part") << 4) Or number("CPU revision")
                Return arm.ToString("X8")
            End If
            Dim bits = {"fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep", "mtrr", "pge",
                        "mca", "cmov", "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2",
                        "ss", "ht", "tm", "ia64", "pbe"}
            Dim flags = field("flags").Split(" "c)
            Dim edx As UInteger = 0
            For i = 0 To bits.Length - 1
                If bits(i) <> "" AndAlso flags.Contains(bits(i)) Then edx = edx Or (1UI << i)
            Next
            Dim family = number("cpu family"), model = number("model")
            Dim eax = number("stepping") Or ((model And 15) << 4) Or (Math.Min(family, 15) << 8) Or
                      ((model >> 4) << 16) Or (Math.Max(family - 15, 0) << 20)
            Return edx.ToString("X8") & eax.ToString("X8")
        End Function
    End Module
End Namespace
