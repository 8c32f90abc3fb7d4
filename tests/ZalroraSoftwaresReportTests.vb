Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>The SoftwaresReport tab builds the software report, approves and uninstalls.</summary>
Public Class ZalroraSoftwaresReportTests

    ''' <summary>Raises a control's event as a user's click or key does (OnClick, OnKeyUp).</summary>
    Private Shared Sub Raise(control As Control, method As String, e As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    Private Shared Function Grid(form As Form, name As String) As DataGridView
        Return CType(ZalroraStartTests.Find(form, name), DataGridView)
    End Function

    ''' <summary>Clicks Update and gives each software listed as "name current/new/removed".</summary>
    Private Shared Function Update(form As Form) As String()
        Raise(ZalroraStartTests.Find(form, "Button3"), "OnClick", EventArgs.Empty)
        Return Grid(form, "ReportDataGrid1").Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Format("{0} {1}/{2}/{3}", r.Cells(0).Value, r.Cells(3).Value, r.Cells(4).Value, r.Cells(5).Value)).ToArray()
    End Function

    ''' <summary>Clicks the row of the first column's text in the grid, as a user does.</summary>
    Private Shared Sub ClickRow(form As Form, gridName As String, text As String)
        Dim rows As DataGridView = Grid(form, gridName)
        rows.CurrentCell = rows.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells(0).Value.Equals(text)).Cells(0)
    End Sub

    <Fact>
    Public Sub UpdateListsANewSoftwareAndApprovingItOnThePcTakesItOut()
        Dim pc As Long = ReportTests.TwoSnapshots(FreshDatabase.Open())
        Dim form As ZALRORA.FormServer = ZalroraStartTests.MainForm()
        Try
            ZalroraStartTests.Show(form)
            Assert.Equal({"Alpha Editor 1/1/0", "Beta Tool 0/0/1", "Gamma Viewer 1/1/0"}, Update(form))
            Assert.Equal({"Alpha Editor", "Beta Tool", "Gamma Viewer"}, form.TMPSoftwareReportList.Select(Function(r) r.NomeSoftware))
            Assert.Equal("Update", ZalroraStartTests.Find(form, "Button3").Text)
            Assert.Equal(3, CType(ZalroraStartTests.Find(form, "ProgressBar1"), ProgressBar).Value)

            ClickRow(form, "ReportDataGrid1", "Gamma Viewer")
            ClickRow(form, "ReportPCDataGrid1", "PC-ONE")
            Dim pcs As DataGridView = Grid(form, "ReportPCDataGrid1")
            Assert.Equal({"PC-ONE", "alice", "False"}, {pcs.Rows(0).Cells(0).Value.ToString(), pcs.Rows(0).Cells(1).Value.ToString(), pcs.Rows(0).Cells("Approved").Value.ToString()})
            Raise(pcs, "OnKeyUp", New KeyEventArgs(Keys.Space))
            Assert.True(CBool(pcs.Rows(0).Cells("Approved").Value))
            Assert.Equal(1L, FreshDatabase.Scalar("SELECT count(*) FROM SOFTWARE_APPROVED JOIN SOFTWARE ON SOFTWARE.Id = SOFTWARE_APPROVED.Id_Software WHERE SoftwareName = 'Gamma Viewer' AND Id_Computer = " & pc))

            Assert.Equal({"Alpha Editor 1/1/0", "Beta Tool 0/0/1"}, Update(form))
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheCheckBoxesChooseTheSoftwaresAndStopEndsTheUpdate()
        Dim db As Database = FreshDatabase.Open()
        Dim pc As Long = ReportTests.TwoSnapshots(db)
        db.ChangeApprovedSoftware(pc, db.GetSoftware("SoftwareName = 'Alpha Editor'", Nothing)(0).Id_Software)
        Dim last As Integer = CInt(FreshDatabase.Scalar("SELECT max(Date) FROM SOFTWARE_PC"))
        db.FastWrite(db.AddSoftware(pc, "Security Update (KB500)", "1", "Microsoft", "", last))
        db.FastWrite(db.AddSoftware_PC(pc, "Security Update (KB500)", "1", "Microsoft", "reg", last))
        Dim form As ZALRORA.FormServer = ZalroraStartTests.MainForm()
        Try
            ZalroraStartTests.Show(form)
            ' Show Only Changes leaves out Alpha Editor, installed on both scans and approved; No Windows Update the KB entry.
            Assert.Equal({"Beta Tool 0/0/1", "Gamma Viewer 1/1/0"}, Update(form))
            CType(ZalroraStartTests.Find(form, "CheckBox5"), CheckBox).Checked = False
            Assert.Equal({"Alpha Editor 1/0/0", "Beta Tool 0/0/1", "Gamma Viewer 1/1/0"}, Update(form))
            CType(ZalroraStartTests.Find(form, "CheckBox1"), CheckBox).Checked = False
            Assert.Equal({"Alpha Editor 1/0/0", "Beta Tool 0/0/1", "Gamma Viewer 1/1/0", "Security Update (KB500) 1/1/0"}, Update(form))

            ' A click while the update runs (the button reads Stop) ends it after the software in hand.
            Dim button As Control = ZalroraStartTests.Find(form, "Button3"), textWhileRunning As String = Nothing
            form.BeginInvoke(New Action(Sub()
                                            textWhileRunning = button.Text
                                            Raise(button, "OnClick", EventArgs.Empty)
                                        End Sub))
            Assert.Equal({"Alpha Editor 1/0/0"}, Update(form))
            Assert.Equal("Stop", textWhileRunning)
            Assert.False(form.stop_report)
            Assert.Equal("Update", button.Text)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ApprovedSelectedSwApprovesOnTheSelectedPcOrOnAllWithApprovedMassive()
        Dim db As Database = FreshDatabase.Open()
        ReportTests.TwoSnapshots(db)
        Dim last As Integer = CInt(FreshDatabase.Scalar("SELECT max(Date) FROM SOFTWARE_PC"))
        db.AddComputer("PC-TWO", "Acme", "Box 7", "x64-based PC", "8388608", last)
        db.FastWrite(db.AddSoftware_PC(db.Get_Last_Id_ComputerName("PC-TWO"), "Gamma Viewer", "3.1", "Gamma Co", "reg", last))
        Dim approvals As Func(Of Object) = Function() FreshDatabase.Scalar("SELECT group_concat(ComputerName) FROM (SELECT ComputerName FROM SOFTWARE_APPROVED JOIN COMPUTER ON COMPUTER.Id = Id_Computer ORDER BY ComputerName)")
        Dim form As ZALRORA.FormServer = ZalroraStartTests.MainForm()
        Try
            ZalroraStartTests.Show(form)
            Update(form)
            ClickRow(form, "ReportDataGrid1", "Gamma Viewer")
            Dim approve As ToolStripItem = Grid(form, "ReportDataGrid1").ContextMenuStrip.Items("ToolStripMenuItem1")
            CType(ZalroraStartTests.Find(form, "CheckBox3"), CheckBox).Checked = False
            ClickRow(form, "ReportPCDataGrid1", "PC-TWO")
            approve.PerformClick()
            Assert.Equal("PC-TWO", approvals())

            CType(ZalroraStartTests.Find(form, "CheckBox3"), CheckBox).Checked = True
            approve.PerformClick()
            Assert.Equal("PC-ONE,PC-TWO", approvals())
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UninstallSendsTheUninstallStringToTheAgentOfTheSelectedPc()
        Dim db As Database = FreshDatabase.Open()
        ReportTests.TwoSnapshots(db)
        db.AddConnected("PC-ONE", "alice", ManagementDate.DateTimeToEpoch(Now))
        Dim agent As New TcpListener(IPAddress.Any, 18887)
        Dim form As ZALRORA.FormServer = ZalroraStartTests.MainForm()
        agent.Start()
        Try
            ZalroraStartTests.Show(form)
            Update(form)
            ClickRow(form, "ReportDataGrid1", "Gamma Viewer")
            ClickRow(form, "ReportPCDataGrid1", "PC-ONE")
            Grid(form, "ReportPCDataGrid1").ContextMenuStrip.Items("UninstallToolStripMenuItem").PerformClick()

            Assert.True(agent.Pending(), "nothing was sent to TCP 18887")
            Using client As TcpClient = agent.AcceptTcpClient(), received As New MemoryStream()
                client.ReceiveTimeout = 5000
                client.GetStream().CopyTo(received)
                Dim uninstall As PCData.Uninstall = ObjectConverter.ByteArrayToObject(received.ToArray().Skip(8).ToArray())
                Assert.Equal({"reg", "False", "PC-ONE"}, {uninstall.Uninstallation_String, uninstall.Interactive, uninstall.Computer})
            End Using
        Finally
            agent.Stop()
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheUninstallStringIsQuietMsiexecUnlessInteractiveOrPlain()
        Dim db As Database = FreshDatabase.Open()
        Dim pc As Long = ReportTests.TwoSnapshots(db)
        Dim regIds As String() = {"MsiExec.exe /I{1234-AB}", "MsiExec.exe /X{1234-CD}", "/opt/demo/uninstall.sh"}
        ' AddSoftware_PC finds the software's Id when it is called: the softwares are written first.
        db.FastWrite(String.Concat(Enumerable.Range(0, regIds.Length).Select(Function(i) db.AddSoftware(pc, "Tool " & i, "1", "Example", "", 100))))
        db.FastWrite(String.Concat(Enumerable.Range(0, regIds.Length).Select(Function(i) db.AddSoftware_PC(pc, "Tool " & i, "1", "Example", regIds(i), 100))))
        Dim uninstall = Function(i As Integer, interactive As Boolean) db.GetUninstallString(New PCData.Computer(CInt(pc)), db.GetSoftware("SoftwareName = 'Tool " & i & "'", Nothing)(0).Id_Software, interactive).Uninstallation_String

        Assert.Equal("MsiExec.exe  /x{1234-AB} /quiet ", uninstall(0, False))
        Assert.Equal("MsiExec.exe  /X{1234-CD} /quiet ", uninstall(1, False))
        Assert.Equal("MsiExec.exe /I{1234-AB}", uninstall(0, True))
        Assert.Equal("/opt/demo/uninstall.sh", uninstall(2, False))
    End Sub
End Class
