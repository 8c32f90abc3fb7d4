Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports Microsoft.Win32

''' <summary>The listener stores what the agent stand-in sends, and keeps track of it.</summary>
Public Class ListenerTests

    Private Shared ReadOnly Listener As Type = Type.GetType("ListenerZALVAVIA.listener, ListenerZALVAVIA", True)

    Private Shared Function Invoke(method As String, ParamArray args() As Object) As Object
        Return Listener.GetMethod(method, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, args)
    End Function

    Private Shared Sub SetField(name As String, value As Object)
        Listener.GetField(name, BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, value)
    End Sub

    Private Shared Sub WaitFor(what As String, condition As Func(Of Boolean))
        For i As Integer = 1 To 300
            If condition() Then Return
            Threading.Thread.Sleep(200)
        Next
        Assert.True(condition(), what)
    End Sub

    <Fact>
    Public Sub TheListenerStoresTheAgentsSnapshotUntilItDisconnects()
        Dim install As New Install()
        Dim keyName As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Test-" & Guid.NewGuid().ToString("N")
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(keyName)
            key.SetValue("DisplayName", "Test Tool")
            key.SetValue("DisplayVersion", "2.1")
            key.SetValue("Publisher", "Example Ltd")
            key.SetValue("UninstallString", "/opt/test-tool/uninstall")
        End Using
        Dim console As New Concurrent.ConcurrentQueue(Of String)
        Dim listenerProcess As Process = install.Start("ListenerZALVAVIA.exe", "")
        AddHandler listenerProcess.OutputDataReceived, Sub(sender, e) console.Enqueue(e.Data)
        listenerProcess.BeginOutputReadLine()
        Dim agent As Process = Nothing
        Dim machine As String = Environment.MachineName
        Try
            WaitFor("the listener listens", Function() String.Join(vbLf, console).Contains("Start Listening"))
            agent = install.Start("Agent.exe", "127.0.0.1 18888")
            WaitFor("the Ping after the snapshot", Function() String.Join(vbLf, console).Contains("Updating Status connected for " & machine))

            Assert.Equal(1L, install.Scalar("SELECT count(*) FROM COMPUTER WHERE ComputerName = '" & machine & "'"))
            Assert.Equal(Environment.OSVersion.Version.ToString(), install.Scalar("SELECT OSVersion FROM OS"))
            Assert.Equal(1L, install.Scalar("SELECT count(*) FROM SOFTWARE JOIN SOFTWARE_PC ON SOFTWARE.Id = SOFTWARE_PC.Id_Software WHERE SoftwareName = 'Test Tool' AND SoftwareVersion = '2.1' AND RegID = '/opt/test-tool/uninstall'"))
            Assert.Equal(1L, install.Scalar("SELECT count(*) FROM PROCESS JOIN PROCESS_APPROVED USING (Name) WHERE Name = 'Agent'"))
            Assert.Equal(1L, install.Scalar("SELECT count(*) FROM DISK WHERE Label = '/' AND Size > 0"))
            Assert.True(CLng(install.Scalar("SELECT count(*) FROM PROCESSOR WHERE Name <> ''")) >= 1)
            Assert.Equal(Environment.UserName, install.Scalar("SELECT UserName FROM USER"))
            Assert.Equal(machine, install.Scalar("SELECT ComputerName FROM CONNECTED"))

            agent.StandardInput.Close()
            WaitFor("the client leaves CONNECTED", Function() CLng(install.Scalar("SELECT count(*) FROM CONNECTED")) = 0)
        Finally
            If agent IsNot Nothing AndAlso Not agent.HasExited Then agent.Kill()
            listenerProcess.StandardInput.Close()
            If Not listenerProcess.WaitForExit(20000) Then listenerProcess.Kill()
            Registry.CurrentUser.DeleteSubKeyTree(keyName)
        End Try
    End Sub

    <Fact>
    Public Sub APingKeepsAClientAndTheTickDropsAStaleOne()
        Dim db As Database = FreshDatabase.Open()
        Dim now As Integer = ManagementDate.DateTimeToEpoch(Date.Now)
        For Each pc As String In {"PC-FRESH", "PC-PINGED", "PC-STALE", "PC-GONE"}
            db.AddConnected(pc, "user", now)
        Next
        Dim clients As New Dictionary(Of Integer, String) From {{1, "PC-FRESH&" & now - 100}, {2, "PC-PINGED&" & now - 400}, {3, "PC-STALE&" & now - 400}}
        SetField("db", db)
        SetField("ConnectedClientList", clients)

        Invoke("ServerObjectReceived", New Ping, 2)
        Invoke("CheckConnectedTimer_Tick", Nothing, Nothing)

        Assert.Equal({1, 2}, clients.Keys.OrderBy(Function(k) k))
        Assert.Equal("PC-FRESH,PC-PINGED", FreshDatabase.Scalar("SELECT group_concat(ComputerName) FROM (SELECT ComputerName FROM CONNECTED ORDER BY ComputerName)"))
    End Sub

    <Fact>
    Public Sub ThePortSelfCheckTellsAnOpenPortFromAClosedOne()
        Dim server As New TcpListener(IPAddress.Loopback, 0)
        server.Start()
        Dim port As Integer = CType(server.LocalEndpoint, IPEndPoint).Port
        Assert.True(Invoke("ControlloPorta", "127.0.0.1", port))
        server.Stop()
        Assert.False(Invoke("ControlloPorta", "127.0.0.1", port))
    End Sub

End Class
