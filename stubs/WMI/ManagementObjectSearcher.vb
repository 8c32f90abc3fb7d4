' Stand-in for WMI's ManagementObjectSearcher and ManagementObject (Mono has no WMI): the classes
' that CommonLibrary's Searcher queries, answered from this machine (Environment, /proc, /sys).
Imports System.Collections.Generic
Imports System.IO
Imports System.Runtime.InteropServices

Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly className_ As String

        ''' <summary>Takes a "SELECT * FROM class" query.</summary>
        Public Sub New(queryString As String)
            className_ = ClassName(queryString)
        End Sub

        Friend Shared Function ClassName(queryString As String) As String
            Return queryString.Substring(queryString.IndexOf(" FROM ", StringComparison.OrdinalIgnoreCase) + 6).Trim().ToUpperInvariant()
        End Function

        Public Function [Get]() As List(Of ManagementObject)
            Dim found As New List(Of ManagementObject)
            Select Case className_
                Case "WIN32_OPERATINGSYSTEM"
                    ' Unix has no Windows folder: the root of the system the runtime lives on stands for it.
                    Dim windowsDirectory As String = Environment.GetFolderPath(Environment.SpecialFolder.Windows)
                    If windowsDirectory = "" Then windowsDirectory = Path.GetPathRoot(RuntimeEnvironment.GetRuntimeDirectory())
                    found.Add(New ManagementObject("Version", Environment.OSVersion.Version.ToString(), "WindowsDirectory", windowsDirectory))
                Case "WIN32_COMPUTERSYSTEM"
                    ' MemTotal is in kB; a computer in no domain has the role 0 (standalone workstation).
                    Dim memory As Long = CLng(Val(ProcFields(File.ReadAllText("/proc/meminfo"))("MemTotal"))) * 1024
                    found.Add(New ManagementObject("Manufacturer", Firmware("sys_vendor"), "Model", Firmware("product_name"),
                                                   "SystemType", RuntimeInformation.OSArchitecture.ToString() & "-based PC", "TotalPhysicalMemory", memory,
                                                   "Domain", Environment.UserDomainName, "DomainRole", If(Environment.UserDomainName = Environment.MachineName, 0, 1)))
                Case "WIN32_PROCESS"
                    For Each running As Process In Process.GetProcesses()
                        Try
                            found.Add(New ManagementObject("Caption", running.ProcessName, "WorkingSetSize", running.WorkingSet64))
                        Catch ex As InvalidOperationException
                            ' The process ended while it was being read.
                        End Try
                    Next
                Case Else
                    Throw New NotSupportedException(className_)
            End Select
            Return found
        End Function

        ''' <summary>The "name : value" lines of a /proc file such as /proc/meminfo or one block of /proc/cpuinfo.</summary>
        Friend Shared Function ProcFields(text As String) As Dictionary(Of String, String)
            Dim fields As New Dictionary(Of String, String)
            For Each line As String In text.Split(ControlChars.Lf)
                Dim colon As Integer = line.IndexOf(":"c)
                If colon > 0 Then fields(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
            Next
            Return fields
        End Function

        ''' <summary>What the firmware (DMI) tells of the machine; empty where it tells nothing.</summary>
        Private Shared Function Firmware(name As String) As String
            Dim file As String = "/sys/class/dmi/id/" & name
            Return If(IO.File.Exists(file), IO.File.ReadAllText(file).Trim(), "")
        End Function
    End Class

    ''' <summary>One answer of a query: its properties by name, in any case. Serializable, as WMI's is:
    ''' clsWMI holds a field of this type.</summary>
    <Serializable()>
    Public Class ManagementObject
        Private ReadOnly properties_ As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ParamArray namesAndValues() As Object)
            For i As Integer = 0 To namesAndValues.Length - 2 Step 2
                properties_(namesAndValues(i)) = namesAndValues(i + 1)
            Next
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return properties_(propertyName)
            End Get
        End Property
    End Class

End Namespace
