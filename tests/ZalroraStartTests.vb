Imports System.Reflection
Imports System.Windows.Forms

''' <summary>ZALRORA's main window opens, with its grids, behind the licence gate.</summary>
Public Class ZalroraStartTests

    ''' <summary>
    ''' The program's own main window: My.Forms.FormServer, the default instance that
    ''' My.MyApplication opens and that the grids, Report and Dialog1 reach as FormServer.
    ''' </summary>
    Public Shared Function MainForm() As ZALRORA.FormServer
        Dim myProject As Type = GetType(ZALRORA.FormServer).Assembly.GetType("ZALRORA.My.MyProject")
        Dim forms As Object = myProject.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty("FormServer").GetValue(forms), ZALRORA.FormServer)
    End Function

    ''' <summary>
    ''' A timer that, once started, notes the text of each message box shown over the window and
    ''' answers it with the button whose text holds answer.
    ''' </summary>
    Public Shared Function MessageAnswerer(form As Form, noted As List(Of String), answer As String) As Timer
        Dim answerer As New Timer With {.Interval = 300}
        AddHandler answerer.Tick, Sub()
                                      For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                          noted.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                          box.Controls.OfType(Of Button)().Single(Function(b) b.Text.Contains(answer)).PerformClick()
                                      Next
                                  End Sub
        Return answerer
    End Function

    ''' <summary>
    ''' Shows the main window. Its load starts ListenerZALVAVIA.exe from the test host's folder, which
    ''' holds none, and says so in a box that is answered here.
    ''' </summary>
    Public Shared Sub Show(form As Form)
        Dim launch As New List(Of String)
        Using answerer As Timer = MessageAnswerer(form, launch, "OK")
            answerer.Start()
            form.Show()
        End Using
        Assert.Equal({"Listener File Not Found!!"}, launch)
    End Sub

    Public Shared Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    <Fact>
    Public Sub MainWindowLoadsItsGridsAndKeepsToTheLicenceTab()
        Dim form As ZALRORA.FormServer = MainForm()
        Try
            Show(form)
            Application.DoEvents()
            Assert.Same(form, ZALRORA.FormServer.Instance)
            Dim tabs As TabControl = CType(Find(form, "GridReportPCSoftware"), TabControl)
            Assert.Equal({"Connected Clients", "Computers", "OS", "Processes", "Softwares", "Users", "SoftwaresReport", "ProcessesReport", "Config", "   ?"},
                         tabs.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
            Assert.Equal("TabPage9", tabs.SelectedTab.Name)
            Assert.False(form.licence_accepted)
            Assert.Equal({"SoftwareName", "Vendor", "SoftwareVersion", "Date", "Monitor"}, ColumnNames(Find(form, "SoftwareDataGrid2")))
            Assert.Equal({"SoftwareName", "Vendor", "SoftwareVersion", "CurrentlyInstall", "NewInstall", "Removed", "Monitor"}, ColumnNames(Find(form, "ReportDataGrid1")))
            Assert.Equal({"ComputerName", "User", "Manufacturer", "Model", "Approved"}, ColumnNames(Find(form, "ReportPCDataGrid1")))
            Assert.Equal({"ComputerName", "Name", "Memory", "Date", "Approved"}, ColumnNames(Find(form, "ProcessDataGrid1")))

            ' Without a licence every tab change returns to the licence tab.
            tabs.SelectedIndex = 1
            Application.DoEvents()
            Assert.Equal("TabPage9", tabs.SelectedTab.Name)
            Assert.False(form.ControlBox)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ReadmeStartKeepsTheWindowOpen()
        Dim install As New Install()
        Dim zalrora As Process = install.Start("ZALRORA.exe", "")
        Try
            Assert.False(zalrora.WaitForExit(15000), "ZALRORA ended at its start")
            Assert.Equal(0L, install.Scalar("SELECT count(*) FROM LICENCE"))
            ' ZALRORA started the listener beside it, which listens on CONFIG's ServerPort.
            Using client As New Net.Sockets.TcpClient("127.0.0.1", 18888)
            End Using
        Finally
            ' That listener reads ZALRORA's standard input, and ends when it closes.
            zalrora.StandardInput.Close()
            If Not zalrora.HasExited Then zalrora.Kill()
            For i As Integer = 1 To 100
                Try
                    Using client As New Net.Sockets.TcpClient("127.0.0.1", 18888)
                    End Using
                    Threading.Thread.Sleep(200)
                Catch ex As Net.Sockets.SocketException
                    Exit For
                End Try
            Next
        End Try
    End Sub

    Private Shared Function ColumnNames(grid As Control) As String()
        Return CType(grid, DataGridView).Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Name).ToArray()
    End Function
End Class
