' Stand-in for the framework's System.Management (WMI), which throws NotImplementedException
' under Mono. It holds only the members CoreGUI calls and answers the WMI classes CoreGUI queries
' with this machine's own figures, read from /proc, /sys and /etc/os-release
' (or the file that SYSTEMD_OS_RELEASE names).
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq

Namespace System.Management

    Public Class ManagementBaseObject
        Private ReadOnly values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ParamArray pairs As Object())
            For i As Integer = 0 To pairs.Length - 1 Step 2
                values(CStr(pairs(i))) = pairs(i + 1)
            Next
        End Sub

        ''' <summary>A property of the WMI object by name, in any case, as WMI names are.</summary>
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return values(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly className As String

        ''' <summary>Takes a "SELECT * FROM class" query; only the class name is used.</summary>
        Public Sub New(queryString As String)
            Dim words As String() = queryString.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            className = words(Array.FindIndex(words, Function(w) w.Equals("FROM", StringComparison.OrdinalIgnoreCase)) + 1)
        End Sub

        Public Function [Get]() As List(Of ManagementBaseObject)
            Select Case className.ToLowerInvariant()
                Case "win32_processor"
                    Return Processors()
                Case "win32_computersystem"
                    Return New List(Of ManagementBaseObject) From {New ManagementBaseObject(
                        "NumberOfProcessors", Processors().Count,
                        "Manufacturer", ReadSys("/sys/class/dmi/id/sys_vendor"),
                        "Model", ReadSys("/sys/class/dmi/id/product_name"))}
                Case "win32_videocontroller"
                    Return VideoControllers()
                Case "win32_operatingsystem"
                    Return New List(Of ManagementBaseObject) From {New ManagementBaseObject(
                        "Name", OsRelease("PRETTY_NAME") & "|/|" & RootDevice())}
            End Select
            Throw New NotSupportedException("Invalid class " & className)
        End Function

        ''' <summary>One object per physical processor (physical id) in /proc/cpuinfo.</summary>
        Private Shared Function Processors() As List(Of ManagementBaseObject)
            Dim result As New List(Of ManagementBaseObject)
            Dim blocks = File.ReadAllText("/proc/cpuinfo").Split(New String() {vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim cpus = blocks.Select(Function(b) b.Split(ChrW(10)).Where(Function(l) l.Contains(":")).
                ToDictionary(Function(l) l.Substring(0, l.IndexOf(":")).Trim(), Function(l) l.Substring(l.IndexOf(":") + 1).Trim()))
            For Each package In cpus.GroupBy(Function(c) If(c.ContainsKey("physical id"), c("physical id"), "0"))
                Dim first = package.First()
                Dim name As String = If(first.ContainsKey("model name"), first("model name"), "")
                Dim cores As Integer = package.Select(Function(c) If(c.ContainsKey("core id"), c("core id"), c("processor"))).Distinct().Count()
                result.Add(New ManagementBaseObject("Name", name, "NumberOfCores", cores))
            Next
            Return result
        End Function

        ''' <summary>One object per display card under /sys/class/drm, named by its driver and PCI ID.</summary>
        Private Shared Function VideoControllers() As List(Of ManagementBaseObject)
            Dim result As New List(Of ManagementBaseObject)
            If Not Directory.Exists("/sys/class/drm") Then Return result
            For Each card In Directory.GetDirectories("/sys/class/drm", "card*").Where(Function(d) Not Path.GetFileName(d).Contains("-"))
                Dim uevent As String = Path.Combine(card, "device", "uevent")
                Dim fields = If(File.Exists(uevent), File.ReadAllLines(uevent), New String() {})
                Dim name As String = String.Join(" ", fields.Where(Function(l) l.StartsWith("DRIVER=") OrElse l.StartsWith("PCI_ID=")).Select(Function(l) l.Substring(l.IndexOf("=") + 1)))
                result.Add(New ManagementBaseObject("Name", If(name = "", Path.GetFileName(card), name)))
            Next
            Return result
        End Function

        Private Shared Function ReadSys(file As String) As String
            Return If(IO.File.Exists(file), IO.File.ReadAllText(file).Trim(), "")
        End Function

        Private Shared Function OsRelease(key As String) As String
            ' SYSTEMD_OS_RELEASE names another os-release file, as it does for systemd's own tools.
            For Each line In File.ReadAllLines(If(Environment.GetEnvironmentVariable("SYSTEMD_OS_RELEASE"), "/etc/os-release"))
                If line.StartsWith(key & "=") Then Return line.Substring(key.Length + 1).Trim(""""c)
            Next
            Return ""
        End Function

        ''' <summary>The device mounted at /, as /proc/mounts lists it.</summary>
        Private Shared Function RootDevice() As String
            For Each line In File.ReadAllLines("/proc/mounts")
                Dim fields As String() = line.Split(" "c)
                If fields(1) = "/" Then Return fields(0)
            Next
            Return ""
        End Function
    End Class

End Namespace
