' Gathers a snapshot of the local machine from WMI, the registry, DNS and the My namespace, and
' turns each source into PCData objects. Every function is Shared and independent: each runs its
' own query and returns a fresh object or list, with no state kept between calls. Disk and
' processor data go through late-bound COM WMI, the rest through System.Management searchers.
' Return types are undeclared, so callers receive Object and must cast to the list or PCData type
' built here.
Imports System.Management
Imports System.Collections.Generic
Imports System.Data.SQLite

Imports Microsoft.Win32
Public Class Searcher
    Public Shared Function GetDisk()
        Dim objSWbemServices
        Dim colItems
        Dim objItem
        Dim strComputer As String = "."
        Dim Disk As PCData.Disk = Nothing
        Dim listDisk As New List(Of PCData.Disk)
        ' Late-bound WMI through GetObject on the local namespace ("."), so the members read in
        ' the loop are resolved by name only at run time.
        objSWbemServices = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & strComputer & "\root\cimv2")
        colItems = objSWbemServices.ExecQuery("Select * from Win32_LogicalDisk")

        For Each objItem In colItems
            ' Each entry is stamped with id 0 and the current time; the Size test below drops
            ' logical disks that report no capacity.
            Disk = New PCData.Disk(0, objItem.DeviceID, objItem.Size, objItem.FreeSpace, Date.Now)
            If Disk.Size > 0 Then
                listDisk.Add(Disk)
            End If
        Next
        Return listDisk
    End Function

    Public Shared Function GetProcessor()
        Dim objSWbemServices
        Dim colItems
        Dim objItem
        Dim strComputer As String = "."
        Dim Processor As PCData.Processor = Nothing
        Dim listProcessor As New List(Of PCData.Processor)
        objSWbemServices = GetObject("winmgmts:\\" & strComputer & "\root\cimv2")
        colItems = objSWbemServices.ExecQuery("Select * from Win32_Processor")

        For Each objItem In colItems
            ' A processor with no ProcessorId gets Nothing there and is skipped below. Every other
            ' property goes through ToString, so one returning Nothing throws and ends the whole call.
            Processor = New PCData.Processor(CStr(objItem.ProcessorId), Trim(objItem.Name.ToString), Trim(objItem.Availability.ToString), Trim(objItem.Architecture.ToString), Trim(objItem.CpuStatus.ToString), Trim(objItem.CurrentClockSpeed.ToString), Trim(objItem.MaxClockSpeed.ToString), Trim(objItem.L2CacheSize.ToString), Date.Now)
            If Processor.Id_Processor <> Nothing Then
                listProcessor.Add(Processor)
            End If
        Next
        Return listProcessor
    End Function

    Public Shared Function GetOperatingSystem()
        Dim objWMIService As New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
        Dim objItem As ManagementObject
        Dim objOperatingSystem As PCData.OperatingSystem = Nothing
        ' Each row overwrites the previous one, so the last row wins and the result is Nothing
        ' when the query returns no rows; name and platform come from My.Computer.Info, not from
        ' WMI.
        For Each objItem In objWMIService.Get
            objOperatingSystem = New PCData.OperatingSystem(0, Trim(My.Computer.Info.OSFullName), Trim(objItem("version").ToString), Trim(objItem("windowsdirectory").ToString), Trim(My.Computer.Info.OSPlatform), -1, -1)
        Next
        Return objOperatingSystem
    End Function

    Public Shared Function GetComputer()
        Dim objWMIService As New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
        Dim objComputer As PCData.Computer = Nothing
        For Each objItem As ManagementObject In objWMIService.Get
            ' As above, the last row wins. Total memory goes from bytes to MiB by dividing twice
            ' by 1024 and rounding with CInt: 8589934592 bytes gives 8388608, then 8192.
            objComputer = New PCData.Computer(Trim(My.Computer.Name.ToString), Trim(objItem("manufacturer").ToString), Trim(objItem("model").ToString), Trim(objItem("systemtype").ToString), CInt(CDbl(Trim(objItem("totalphysicalmemory") / 1024)) / 1024).ToString, -1, -1)
        Next
        Return objComputer
    End Function

    Public Shared Function GetProcess()
        Dim objWMIService As New ManagementObjectSearcher("SELECT * FROM Win32_Process")
        Dim objItem As ManagementObject
        Dim objProccess As PCData.Process
        Dim objListProccess As New List(Of PCData.Process)
        For Each objItem In objWMIService.Get()
            ' WorkingSetSize is divided by 1024 without rounding, so 10000 bytes becomes 9.765625,
            ' formatted by ToString with the current culture.
            objProccess = New PCData.Process(0, objItem("Caption").ToString, (objItem("WorkingSetSize") / 1024).ToString, -1)
            objListProccess.Add(objProccess)
        Next
        Return objListProccess
    End Function

    Public Shared Function GetSoftware()
        Dim objListSoftware As New List(Of PCData.Software)
        Dim iSoftwareKeynum As Integer = 0
        Dim iIDpkSoftware As Integer = 0
        Dim key As String = Nothing
        Dim objSoftware As PCData.Software
        Dim keyname As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
        ' Installed programs are read first from the machine-wide Uninstall key, then from the
        ' current user's; a program listed in both appears twice in the result.
        Using regKey As RegistryKey = Registry.LocalMachine.OpenSubKey(keyname)
            For Each sk As String In regKey.GetSubKeyNames
                Try
                    iSoftwareKeynum = 0
                    ' Each value reopens the key path from the hive root rather than going through
                    ' regKey.
                    Dim strDisplayName = Registry.LocalMachine.OpenSubKey(keyname).OpenSubKey(sk).GetValue("DisplayName")
                    Dim strDisplayVersion = Registry.LocalMachine.OpenSubKey(keyname).OpenSubKey(sk).GetValue("DisplayVersion")
                    Dim strUninstallString = Registry.LocalMachine.OpenSubKey(keyname).OpenSubKey(sk).GetValue("UninstallString")
                    Dim strPublisher = Registry.LocalMachine.OpenSubKey(keyname).OpenSubKey(sk).GetValue("Publisher")
                    ' A subkey without DisplayName makes GetValue return Nothing, so ToString
                    ' throws and the empty Catch skips that subkey; an empty name is skipped by
                    ' the test itself.
                    If Not strDisplayName.ToString = "" Then
                        objSoftware = New PCData.Software(strDisplayName, strDisplayVersion, strPublisher, strUninstallString, 1)
                        objListSoftware.Add(objSoftware)
                    End If
                Catch
                End Try
            Next
        End Using

        'current user

        keyname = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
        Using regKeyU As RegistryKey = Registry.CurrentUser.OpenSubKey(keyname)
            ' OpenSubKey returns Nothing when the user hive has no Uninstall key, and this check
            ' then skips the loop.
            If TypeOf (regKeyU) Is RegistryKey Then
                For Each sk As String In regKeyU.GetSubKeyNames
                    Try
                        iSoftwareKeynum = 0
                        Dim strDisplayName = Registry.CurrentUser.OpenSubKey(keyname).OpenSubKey(sk).GetValue("DisplayName")
                        Dim strDisplayVersion = Registry.CurrentUser.OpenSubKey(keyname).OpenSubKey(sk).GetValue("DisplayVersion")
                        Dim strUninstallString = Registry.CurrentUser.OpenSubKey(keyname).OpenSubKey(sk).GetValue("UninstallString")
                        Dim strPublisher = Registry.CurrentUser.OpenSubKey(keyname).OpenSubKey(sk).GetValue("Publisher")
                        If Not strDisplayName.ToString = "" Then
                            objSoftware = New PCData.Software(strDisplayName, strDisplayVersion, strPublisher, strUninstallString, 1)
                            objListSoftware.Add(objSoftware)
                        End If
                    Catch
                    End Try
                Next
            End If
        End Using


        Return objListSoftware
    End Function

    Public Shared Function GetUser()
        Dim objService As New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
        Dim objItemNames As ManagementObject
        Dim strLogin As String = Nothing
        Dim strDomain As String = Nothing
        Dim objUser As PCData.User = Nothing

        ' The last row's Domain is kept, and strLogin receives the DomainRole value as a string,
        ' not a login name.
        For Each objItemNames In objService.Get()
            strDomain = objItemNames("Domain").ToString()
            strLogin = objItemNames("DomainRole").ToString()
        Next

        Dim strIP As String = Nothing
        Dim addresses() As System.Net.IPAddress
        addresses = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName).AddressList
        ' Only the first IPv4 address in the host's DNS entry is kept; IPv6 addresses are passed
        ' over.
        For Each address As System.Net.IPAddress In addresses
            If address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork Then
                strIP = address.ToString()
                Exit For
            End If
        Next
        Dim strDisplayName As String

        strDisplayName = My.User.Name


        ' My.User.Name can be empty depending on the application's principal, so
        ' Environment.UserName serves as the fallback.
        If strDisplayName.Length = 0 Then strDisplayName = Environment.UserName
        objUser = New PCData.User(0, strDisplayName, strDomain, strLogin, strIP.ToString)
        Return objUser
    End Function

End Class
