Imports System.Net.Sockets

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The programs as the README starts them.</summary>
Public Class StartTests

    <Fact>
    Public Sub ListenerCreatesTheDatabaseAndListensOnItsConfigPort()
        Dim install As New Install()
        Dim listener As Process = install.Start("ListenerZALVAVIA.exe", "")
        Try
            Dim connected As Boolean = False
            For i As Integer = 1 To 100
                Try
                    Using client As New TcpClient("127.0.0.1", 18888)
                        connected = client.Connected
                    End Using
                    Exit For
                Catch ex As SocketException
                    Threading.Thread.Sleep(200)
                End Try
            Next
            Assert.True(connected)
            Assert.Equal(18888L, install.Scalar("SELECT ServerPort FROM CONFIG"))
            Assert.Equal(1L, install.Scalar("SELECT count(*) FROM CONFIG"))
            Assert.Equal(19L, install.Scalar("SELECT count(*) FROM sqlite_master WHERE type = 'table'"))
        Finally
            listener.StandardInput.Close()
            If Not listener.WaitForExit(20000) Then listener.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ReportEngineWritesTheOsReport()
        Dim install As New Install()
        install.Run("ReportEngine.exe", "someone@example.org OS")
        Assert.Contains("Report OS", install.PdfText("ReportOS_*.pdf"))
    End Sub

    <Fact>
    Public Sub ReportEngineRefusesAnUnknownType()
        Dim install As New Install()
        Assert.Contains("Error Command Nonsense", install.Run("ReportEngine.exe", "someone@example.org Nonsense"))
        Assert.Empty(IO.Directory.GetFiles(IO.Path.Combine(install.Folder, "Reports")))
    End Sub
End Class
