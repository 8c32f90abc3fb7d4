Imports System.IO
Imports System.Data.SQLite

''' <summary>
''' Lays the parts out as the README does (one folder holding every exe, dll, config and the logo,
''' with Reports and logs) and runs them there under Mono.
''' </summary>
Public Class Install
    Public ReadOnly Folder As String

    Public Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "zalvavia-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Folder, "Reports"))
        Directory.CreateDirectory(Path.Combine(Folder, "logs"))
        For Each f As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            If {".exe", ".dll", ".config", ".png"}.Contains(Path.GetExtension(f)) Then File.Copy(f, Path.Combine(Folder, Path.GetFileName(f)))
        Next
    End Sub

    Public Function Start(exe As String, args As String) As Process
        Dim info As New ProcessStartInfo("mono", exe & " " & args)
        info.WorkingDirectory = Folder
        info.UseShellExecute = False
        info.RedirectStandardInput = True
        info.RedirectStandardOutput = True
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(info)
    End Function

    ''' <summary>Runs a program to its end and returns what it printed.</summary>
    Public Function Run(exe As String, args As String) As String
        Dim p As Process = Start(exe, args)
        p.StandardInput.Close()
        Dim output As String = p.StandardOutput.ReadToEnd()
        Assert.True(p.WaitForExit(120000), exe & " did not end")
        Return output
    End Function

    Public Function Scalar(sql As String) As Object
        Return Scalar(Path.Combine(Folder, "db.sqlite"), sql)
    End Function

    Public Shared Function Scalar(databaseFile As String, sql As String) As Object
        Using cn As New SQLiteConnection("Data Source=" & databaseFile)
            cn.Open()
            Using cmd As New SQLiteCommand(sql, cn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A TCP port that nothing on this machine listens on now.</summary>
    Public Shared Function FreePort() As Integer
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Return port
    End Function

    Public Function PdfText(pattern As String) As String
        Return PdfText(Folder, pattern)
    End Function

    ''' <summary>The words of the one PDF under folder's Reports that matches pattern.</summary>
    Public Shared Function PdfText(folder As String, pattern As String) As String
        Dim files() As String = Directory.GetFiles(Path.Combine(folder, "Reports"), pattern)
        Assert.Single(files)
        Using pdf = UglyToad.PdfPig.PdfDocument.Open(files(0))
            Return String.Join(" ", pdf.GetPages().SelectMany(Function(p) p.GetWords()).Select(Function(w) w.Text))
        End Using
    End Function
End Class
