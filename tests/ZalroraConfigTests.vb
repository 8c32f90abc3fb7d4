Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>The Config tab's handlers on the loaded main window, behind the licence gate.</summary>
Public Class ZalroraConfigTests
    Private form As ZALRORA.FormServer
    Private ReadOnly messages As New List(Of String)

    Private Function Field(name As String) As Object
        Return ZalroraStartTests.Find(form, name)
    End Function

    Private Sub Click(name As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Field(name), {EventArgs.Empty})
    End Sub

    ''' <summary>Choosing the Config tab fills its fields before the gate returns to the licence tab.</summary>
    Private Sub ChooseConfigTab()
        CType(Field("GridReportPCSoftware"), TabControl).SelectedIndex = 8
        Assert.Equal("TabPage9", CType(Field("GridReportPCSoftware"), TabControl).SelectedTab.Name)
    End Sub

    Private Function Grid() As String()
        Return CType(Field("ScheduleDatagrid"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).ToArray()
    End Function

    ''' <summary>Opens the main window on a fresh database; each message box it shows is noted and answered OK.</summary>
    Private Sub Run(test As Action)
        FreshDatabase.Open()
        form = ZalroraStartTests.MainForm()
        Dim closer As Timer = ZalroraStartTests.MessageAnswerer(form, messages, "OK")
        Try
            ZalroraStartTests.Show(form)
            closer.Start()
            Application.DoEvents()
            test()
        Finally
            closer.Dispose()
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SaveWritesTheFieldsWhichTheTabReadsBackAndMailTestReachesTheSmtpServer()
        Dim port As Integer = Install.FreePort()
        Dim smtp As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:" & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim mail As String
        Try
            For i As Integer = 1 To 50
                Try
                    Using client As New TcpClient("127.0.0.1", port)
                    End Using
                    Exit For
                Catch ex As SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            Run(Sub()
                    ChooseConfigTab()
                    Assert.Equal("18888", Field("TextBox3").Text)
                    Assert.Equal("LOG_WARNING", Field("ComboBox7").Text)
                    Field("TextBox3").Text = "18901"
                    Field("TextBox4").Text = "30"
                    Field("TextBox5").Text = "127.0.0.1"
                    Field("TextBox6").Text = port.ToString()
                    Field("TextBox10").Text = "inventory@example.org"
                    Field("ComboBox7").Text = "LOG_DEBUG"
                    Field("CheckBox6").Checked = False
                    Click("Button6")
                    Assert.Equal(1L, FreshDatabase.Scalar("SELECT count(*) FROM CONFIG"))
                    Assert.Equal("18901|30|False|127.0.0.1|" & port & "|1|True|inventory@example.org|True",
                                 FreshDatabase.Scalar("SELECT ServerPort || '|' || MaxDayToKeep || '|' || CaptureException || '|' || SmtpServer || '|' || SmtpPort || '|' || ErrorLevel || '|' || RegistryLog || '|' || MailFrom || '|' || SSLTSL FROM CONFIG"))

                    Field("TextBox3").Text = ""
                    Field("ComboBox7").Text = "LOG_CRIT"
                    ChooseConfigTab()
                    Assert.Equal("18901", Field("TextBox3").Text)
                    Assert.Equal("LOG_DEBUG", Field("ComboBox7").Text)

                    Click("Button11")
                    Assert.Equal({"Email Sent"}, messages)
                End Sub)
        Finally
            smtp.Kill()
            mail = smtp.StandardOutput.ReadToEnd()
        End Try
        Assert.Contains("To: inventory@example.org", mail)
        Assert.Contains("This is a Test Email", mail)
    End Sub

    <Fact>
    Public Sub SchedulesAreAddedUpdatedPickedAndDeleted()
        Run(Sub()
                Field("TextBox11").Text = "someone@example.org"
                Field("ComboBox1").Text = "OS"
                Field("ComboBox2").Text = "Weekly"
                Field("NumericUpDown1").Value = 3
                Field("NumericUpDown2").Value = 9
                Click("Button7")
                Field("ComboBox2").Text = "Monthly"
                Field("NumericUpDown1").Value = 15
                Click("Button7")
                ' Same destination, type and frequency: the row is updated, not added.
                Field("NumericUpDown2").Value = 18
                Field("NumericUpDown3").Value = 45
                Click("Button7")
                Assert.Equal({"someone@example.org|OS|Weekly|3|9|0", "someone@example.org|OS|Monthly|15|18|45"}, Grid())
                Assert.Equal(2L, FreshDatabase.Scalar("SELECT count(*) FROM REPORT"))

                GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Field("ScheduleDatagrid"), {New DataGridViewCellEventArgs(1, 0)})
                Assert.Equal({"Weekly", "3", "9", "0"}, {Field("ComboBox2").Text, Field("NumericUpDown1").Value.ToString(), Field("NumericUpDown2").Value.ToString(), Field("NumericUpDown3").Value.ToString()})
                Click("Button8")
                Assert.Equal({"someone@example.org|OS|Monthly|15|18|45"}, Grid())

                ' A schedule that isn't there: a message, and the rows stay.
                Click("Button8")
                Assert.Equal({"Schedule not Found"}, messages)
                Assert.Equal(1L, FreshDatabase.Scalar("SELECT count(*) FROM REPORT"))
            End Sub)
    End Sub

    <Fact>
    Public Sub InstallRecordsTheListenerAsAServiceThroughScExeAndUninstallRemovesIt()
        Dim record As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "services", "DaemonZALVAVIA.txt")
        Run(Sub()
                ChooseConfigTab()
                Assert.Equal({True, False}, {Field("Button9").Enabled, Field("Button10").Enabled})
                Click("Button9")
                Assert.EndsWith("ListenerZALVAVIA.exe", File.ReadAllText(record))
                Assert.Equal({False, True}, {Field("Button9").Enabled, Field("Button10").Enabled})
                Click("Button10")
                Assert.False(File.Exists(record))
                Assert.Equal({True, False}, {Field("Button9").Enabled, Field("Button10").Enabled})
            End Sub)
    End Sub

    <Fact>
    Public Sub TheDayNumberIsADayOfTheMonthOrOfTheWeekOrUnused()
        Run(Sub()
                Dim day As NumericUpDown = Field("NumericUpDown1")
                Field("ComboBox2").Text = "Monthly"
                day.Value = 31
                Assert.Equal({1D, 31D}, {day.Minimum, day.Maximum})
                Field("ComboBox2").Text = "Weekly"
                Assert.Equal({0D, 6D, 6D}, {day.Minimum, day.Maximum, day.Value})
                Assert.True(day.Enabled)
                Field("ComboBox2").Text = "Daily"
                Assert.False(day.Enabled)
                Field("ComboBox2").Text = "Monthly"
                Assert.True(day.Enabled)
                Assert.Equal(1D, day.Value)
            End Sub)
    End Sub
End Class
