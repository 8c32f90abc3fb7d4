Imports System.Net
Imports System.Net.Sockets
Imports System.Text

''' <summary>The listener's schedule tick starts ReportEngine, which mails its PDF. PurgeDb's cut-off.</summary>
Public Class ScheduleTests

    <Fact>
    Public Sub DueReportRowsMakeTheListenerStartReportEngineAndMail()
        ' Debian's aiosmtpd on a free port prints each mail it gets.
        Dim port As Integer = Tests.Install.FreePort()
        Dim mails As New StringBuilder()
        Dim smtp As New Process()
        smtp.StartInfo = New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:" & port) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        AddHandler smtp.OutputDataReceived, Sub(sender, e)
                                                 SyncLock mails
                                                     mails.AppendLine(e.Data)
                                                 End SyncLock
                                             End Sub
        smtp.Start()
        smtp.BeginOutputReadLine()

        ReportTests.TwoSnapshots(FreshDatabase.Open())
        Dim install As Install = ReportTests.InstallWithDatabase()
        install.Scalar("UPDATE CONFIG SET SmtpServer = '127.0.0.1', SmtpPort = " & port & ", MailFrom = 'inventory@example.org'")
        ' The first tick comes a minute after the start: keep it away from a minute's edge.
        While Now.AddSeconds(62).Second < 5 OrElse Now.AddSeconds(62).Second > 50
            Threading.Thread.Sleep(1000)
        End While
        Dim due As Date = Now.AddSeconds(62)
        Dim rows(,) As Object = {
            {"daily@example.org", "Softwares Report New Installed", "Daily", 0, due.Hour},
            {"weekly@example.org", "Computers", "Weekly", CInt(due.DayOfWeek), due.Hour},
            {"monthly@example.org", "Softwares Report Removed", "Monthly", due.Day, due.Hour},
            {"otherhour@example.org", "OS", "Daily", 0, (due.Hour + 1) Mod 24},
            {"otherweekday@example.org", "OS", "Weekly", (CInt(due.DayOfWeek) + 1) Mod 7, due.Hour},
            {"otherday@example.org", "OS", "Monthly", (due.Day Mod 28) + 1, due.Hour}}
        For r As Integer = 0 To rows.GetUpperBound(0)
            install.Scalar(String.Format("INSERT INTO REPORT (Destination, TYPE, FREQUENCY, DAY, HOUR, MINUTE) VALUES ('{0}', '{1}', '{2}', {3}, {4}, {5})", rows(r, 0), rows(r, 1), rows(r, 2), rows(r, 3), rows(r, 4), due.Minute))
        Next

        Dim listener As Process = install.Start("ListenerZALVAVIA.exe", "")
        Dim text As String = ""
        Try
            For i As Integer = 1 To 150
                Threading.Thread.Sleep(1000)
                SyncLock mails
                    text = mails.ToString()
                End SyncLock
                If text.Contains("To: daily@") And text.Contains("To: weekly@") And text.Contains("To: monthly@") Then Exit For
            Next
            Threading.Thread.Sleep(5000)
            SyncLock mails
                text = mails.ToString()
            End SyncLock
        Finally
            listener.StandardInput.Close()
            If Not listener.WaitForExit(20000) Then listener.Kill()
            smtp.Kill()
        End Try
        Assert.Contains("To: daily@example.org", text)
        Assert.Contains("filename=ReportNewSoftwares_", text)
        Assert.Contains("To: weekly@example.org", text)
        Assert.Contains("filename=ReportComputers_", text)
        Assert.Contains("To: monthly@example.org", text)
        Assert.Contains("filename=ReportRemovedSoftwares_", text)
        Assert.DoesNotContain("To: other", text)
    End Sub

    <Fact>
    Public Sub PurgeDbDeletesTheRowsOlderThanTheDaysToKeep()
        Dim db As Database = FreshDatabase.Open()
        Dim today As Integer = ManagementDate.DateTimeToEpoch(Now)
        db.GetConfig() ' as the listener starts: this leaves the connection open for AddOS
        db.AddOS(1, "eight days", "64-bit", "12", "/usr", today - 8 * 86400)
        db.AddOS(1, "six days", "64-bit", "12", "/usr", today - 6 * 86400)
        db.PurgeDb(7, "OS")
        Assert.Equal(1L, db.GetCount("OS"))
        Assert.Equal(1L, db.GetCount("OS", "OSName = 'six days'"))
    End Sub
End Class
