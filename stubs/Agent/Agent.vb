' Stand-in for the inventory agent that runs on each PC (not in this repository):
' `Agent.exe <listener host> <listener port>` sends this machine's snapshot (clsWMI) to the
' listener, then a Ping each minute, and prints each uninstall order (PCData.Uninstall) that the
' management console sends to it on TCP 18887. It runs until its standard input closes.
Module Agent

    Sub Main(args() As String)
        Dim uninstalls As New SocketServerWMI
        AddHandler uninstalls.OnObjectReceived, AddressOf UninstallReceived
        uninstalls.Listen(18887)

        ' Windows always holds the machine's Uninstall key that Searcher reads; Mono's registry starts without it.
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall").Close()
        Dim snapshot As New clsWMI
        snapshot.CollectData()
        Dim client As New SocketClient
        If Not client.Connect(args(0), args(1)) Then
            Console.WriteLine(Now() & " - Listener not reachable at " & args(0) & ":" & args(1))
            Return
        End If
        client.SendObject(snapshot)
        Console.WriteLine(Now() & " - Snapshot sent for " & snapshot.GetComputer.ComputerName)
        Dim pings As New Threading.Timer(Sub()
                                             Try
                                                 client.SendObject(New Ping)
                                                 Console.WriteLine(Now() & " - Ping sent")
                                             Catch ex As Exception
                                                 Console.WriteLine(Now() & " - Ping not sent: " & ex.Message)
                                             End Try
                                         End Sub, Nothing, 2000, 60000)
        Console.Read()
        pings.Dispose()
        client.Disconnect()
    End Sub

    Sub UninstallReceived(obj As Object, connectionNumber As Integer)
        If TypeOf obj Is PCData.Uninstall Then
            Console.WriteLine(Now() & " - Uninstall received for " & obj.Computer & ": " & obj.Uninstallation_String & " (interactive: " & obj.Interactive & ")")
        End If
    End Sub

End Module
