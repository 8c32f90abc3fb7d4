' Stand-in for Windows' sc.exe and the Service Control Manager behind it (no Windows services
' here), which ZALRORA's Config tab calls to install the listener as the service DaemonZALVAVIA:
'   sc.exe create <name> binPath= <program> [start= auto]   records the service under services/
'   sc.exe start <name>    runs its program and stays as its host until the program ends; the
'                          program's standard input stays open and empty (a service has no console)
'   sc.exe stop <name>     ends the service's process
'   sc.exe delete <name>   removes the record
' ZALRORA looks for the service's process by the service's name, and Mono names every managed
' process after its runtime (mono-sgen): so the program runs on a copy of the runtime named after
' the service.
Imports System.IO

Module ServiceControl

    Function Main(args() As String) As Integer
        Dim folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "services")
        Dim record As String = Path.Combine(folder, args(1) & ".txt")
        Dim runtime As String = Path.Combine(folder, args(1))
        If args(0) <> "create" And Not File.Exists(record) Then
            Console.WriteLine("No service " & args(1))
            Return 1
        End If

        Select Case args(0)
            Case "create"
                Directory.CreateDirectory(folder)
                File.WriteAllText(record, args(Array.IndexOf(args, "binPath=") + 1).Replace("\"c, Path.DirectorySeparatorChar))
            Case "start"
                If Not File.Exists(runtime) Then File.Copy(Process.GetCurrentProcess().MainModule.FileName, runtime)
                Dim program As String = File.ReadAllText(record)
                Dim info As New ProcessStartInfo(runtime, """" & program & """")
                info.UseShellExecute = False
                info.RedirectStandardInput = True
                info.WorkingDirectory = Path.GetDirectoryName(program)
                Dim service As Process = Process.Start(info)
                Console.WriteLine(args(1) & " started: " & program)
                service.WaitForExit()
            Case "stop"
                For Each running As Process In Process.GetProcessesByName(args(1))
                    running.Kill()
                Next
            Case "delete"
                File.Delete(record)
                File.Delete(runtime)
        End Select
        Console.WriteLine(args(0) & " " & args(1) & ": done")
        Return 0
    End Function

End Module
