' Stand-in for Visual Basic's GetObject("winmgmts:...") (a COM call into WMI, which Mono can't
' make): Searcher finds this GetObject first, and its ExecQuery answers Win32_LogicalDisk and
' Win32_Processor from this machine (DriveInfo, /proc/cpuinfo, /sys).
Imports System.Collections.Generic
Imports System.IO
Imports System.Management
Imports System.Runtime.InteropServices

Namespace CommonLibrary

    Public Module WmiMoniker

        Public Function GetObject(PathName As String) As Object
            Return New SWbemServices()
        End Function

        Public Class SWbemServices
            Public Function ExecQuery(strQuery As String) As Object
                Select Case ManagementObjectSearcher.ClassName(strQuery)
                    Case "WIN32_LOGICALDISK"
                        Dim disks As New List(Of Win32_LogicalDisk)
                        For Each drive As DriveInfo In DriveInfo.GetDrives()
                            If drive.IsReady Then disks.Add(New Win32_LogicalDisk With {.DeviceID = drive.Name, .Size = drive.TotalSize, .FreeSpace = drive.TotalFreeSpace})
                        Next
                        Return disks
                    Case "WIN32_PROCESSOR"
                        Return Processors()
                End Select
                Throw New NotSupportedException(strQuery)
            End Function
        End Class

        Public Class Win32_LogicalDisk
            Public Property DeviceID As String
            Public Property Size As Long
            Public Property FreeSpace As Long
        End Class

        Public Class Win32_Processor
            Public Property ProcessorId As String
            Public Property Name As String
            Public Property Availability As Integer
            Public Property Architecture As Integer
            Public Property CpuStatus As Integer
            Public Property CurrentClockSpeed As Integer
            Public Property MaxClockSpeed As Integer
            Public Property L2CacheSize As Integer
        End Class

        ''' <summary>One processor per socket ("physical id") of /proc/cpuinfo.</summary>
        Private Function Processors() As List(Of Win32_Processor)
            Dim found As New List(Of Win32_Processor)
            Dim sockets As New HashSet(Of String)
            ' CPUID leaf 1's EDX bits, by the names /proc/cpuinfo gives them ("-" is a reserved bit).
            Dim edxFlags() As String = Split("fpu vme de pse tsc msr pae mce cx8 apic - sep mtrr pge mca cmov pat pse36 pn clflush - dts acpi mmx fxsr sse sse2 ss ht tm ia64 pbe")
            For Each block As String In File.ReadAllText("/proc/cpuinfo").Split({vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim cpu As Dictionary(Of String, String) = ManagementObjectSearcher.ProcFields(block)
                If Not sockets.Add(Field(cpu, "physical id")) Then Continue For
                ' ProcessorId is CPUID leaf 1's EDX (features) then EAX (signature), as WMI shows it.
                Dim family As Integer = Val(Field(cpu, "cpu family")), model As Integer = Val(Field(cpu, "model"))
                Dim signature As Integer = Val(Field(cpu, "stepping")) Or (model And &HF) << 4 Or Math.Min(family, 15) << 8 Or (model >> 4) << 16 Or Math.Max(family - 15, 0) << 20
                Dim flags As New HashSet(Of String)(Field(cpu, "flags").Split(" "c))
                Dim features As Long = 0
                For bit As Integer = 0 To 31
                    If flags.Contains(edxFlags(bit)) Then features = features Or 1L << bit
                Next
                Dim cpuFolder As String = "/sys/devices/system/cpu/cpu" & Field(cpu, "processor") & "/"
                Dim speed As Integer = Val(Field(cpu, "cpu MHz"))
                Dim maxSpeed As Integer = If(File.Exists(cpuFolder & "cpufreq/cpuinfo_max_freq"), Val(File.ReadAllText(cpuFolder & "cpufreq/cpuinfo_max_freq")) \ 1000, speed)
                Dim l2 As Integer = 0
                For Each cache As String In If(Directory.Exists(cpuFolder & "cache"), Directory.GetDirectories(cpuFolder & "cache", "index*"), {})
                    If File.ReadAllText(cache & "/level").Trim() = "2" Then l2 = Val(File.ReadAllText(cache & "/size"))
                Next
                ' The processor running this code is running (Availability 3) and enabled (CpuStatus 1).
                found.Add(New Win32_Processor With {.ProcessorId = features.ToString("X8") & signature.ToString("X8"), .Name = Field(cpu, "model name"),
                          .Availability = 3, .Architecture = ArchitectureCode(), .CpuStatus = 1, .CurrentClockSpeed = speed, .MaxClockSpeed = maxSpeed, .L2CacheSize = l2})
            Next
            Return found
        End Function

        Private Function Field(fields As Dictionary(Of String, String), name As String) As String
            Return If(fields.ContainsKey(name), fields(name), "")
        End Function

        ''' <summary>WMI's architecture codes.</summary>
        Private Function ArchitectureCode() As Integer
            Select Case RuntimeInformation.OSArchitecture
                Case Architecture.X86 : Return 0
                Case Architecture.Arm : Return 5
                Case Architecture.Arm64 : Return 12
            End Select
            Return 9
        End Function

    End Module

End Namespace
