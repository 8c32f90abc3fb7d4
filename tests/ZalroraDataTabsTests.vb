Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>ZALRORA's data tabs show the stored rows, filter them, and print them.</summary>
Public Class ZalroraDataTabsTests

    ''' <summary>
    ''' ReportTests' PC-ONE (OS, user, two software scans), connected, with processes of two detection
    ''' dates; PC-TWO, scanned an hour earlier.
    ''' </summary>
    Private Shared Function TwoComputers(db As Database) As Integer()
        ReportTests.TwoSnapshots(db)
        Dim t2 As Integer = ManagementDate.DateTimeToEpoch(Now), t1 As Integer = t2 - 3600
        db.AddComputer("PC-TWO", "Other", "Tower 2", "x86-based PC", "4194304", t1)
        Dim one As Long = db.Get_Last_Id_ComputerName("PC-ONE"), two As Long = db.Get_Last_Id_ComputerName("PC-TWO")
        db.AddOS(two, "Windows 7", "32-bit", "6.1", "C:\Windows", t1)
        db.AddUser(two, "bob", "WORKGROUP", "Member", "127.0.0.2", t1)
        db.FastWrite(db.AddProcess(one, "init", "100", t1))
        db.FastWrite(db.AddProcess(one, "editor", "300", t2) & db.AddProcess(one, "init", "120", t2) & db.AddProcess(two, "shell", "50", t1))
        db.AddConnected("PC-ONE", "alice", t2)
        Return {t1, t2}
    End Function

    Private Shared Function Find(form As Form, name As String) As Control
        Return ZalroraStartTests.Find(form, name)
    End Function

    ''' <summary>Runs one of the form's own event handlers, as its control would.</summary>
    Private Shared Sub Raise(form As ZALRORA.FormServer, handler As String, sender As Object, e As EventArgs)
        GetType(ZALRORA.FormServer).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {sender, e})
    End Sub

    ''' <summary>
    ''' Chooses a tab as a click on it does, so that the tab's grid is filled while it is shown. The
    ''' licence gate then turns back to the licence tab; that turn is refused here, so the chosen tab
    ''' stays in front.
    ''' </summary>
    Private Shared Sub ShowTab(form As Form, index As Integer)
        Dim tabs As TabControl = CType(Find(form, "GridReportPCSoftware"), TabControl)
        AddHandler tabs.Deselecting, Sub(sender, e) e.Cancel = (e.TabPageIndex = index)
        tabs.SelectedIndex = index
        Assert.True(tabs.TabPages(index).Visible)
    End Sub

    Private Shared Function Column(grid As Control, index As Integer) As String()
        Return CType(grid, DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(index).Value.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub TheSelectedConnectedClientShowsItsComputer()
        TwoComputers(FreshDatabase.Open())
        Dim form As ZALRORA.FormServer = ZalroraStartTests.MainForm()
        Try
            ZalroraStartTests.Show(form)
            Application.DoEvents()
            Dim clients As ListView = CType(Find(form, "ListView1"), ListView)
            Assert.Equal({"PC-ONE"}, clients.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
            Assert.Equal("1", Find(form, "Label13").Text)

            clients.Items(0).Selected = True
            Application.DoEvents()
            Assert.Equal({"PC-ONE", "Box 9", "Acme", "x64-based PC", "8388608", "Debian GNU/Linux", "alice"},
                         {"Label36", "Label34", "Label30", "Label38", "Label40", "Label42", "Label44"}.Select(Function(n) Find(form, n).Text).ToArray())
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheComputersTabShowsAPcsDisksThenApprovesItsSoftwareOrErasesItOnAYes()
        Dim db As Database = FreshDatabase.Open()
        Dim times() As Integer = TwoComputers(db)
        Dim one As Long = db.Get_Last_Id_ComputerName("PC-ONE"), two As Long = db.Get_Last_Id_ComputerName("PC-TWO")
        db.AddDisk(two, "C:", 536870912000L, 134217728000L, times(0))
        db.AddProcessor(two, "CPU0", "Pentium 4", 3, 0, 1, 2400, 2400, 512, times(0))
        Dim form As ZALRORA.FormServer = ZalroraStartTests.MainForm()
        Dim questions As New List(Of String)
        Dim answer As Timer = ZalroraStartTests.MessageAnswerer(form, questions, "Yes")
        Try
            ZalroraStartTests.Show(form)
            ShowTab(form, 1)
            Dim computers As DataGridView = CType(Find(form, "ComputerDataGrid1"), DataGridView)
            Assert.Equal({"PC-ONE", "PC-TWO"}, Column(computers, 0))
            computers.CurrentCell = computers.Rows(1).Cells(0)
            Assert.Equal({"C:", "500", "125", "25"}, CType(Find(form, "DataGridDisk"), DataGridView).Rows(0).Cells.Cast(Of DataGridViewCell)().Take(4).Select(Function(c) c.Value.ToString()).ToArray())
            Assert.Equal({"Pentium 4"}, Column(Find(form, "DataGridProcessor"), 1))

            ' A click on the approval box enters its cell, then clicks it: one question, one approval.
            answer.Start()
            computers.CurrentCell = computers.Rows(0).Cells(6)
            GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(computers, {New DataGridViewCellEventArgs(6, 0)})
            Assert.Equal(True, computers.Rows(0).Cells(6).Value)
            Assert.Equal(3L, FreshDatabase.Scalar("SELECT count(*) FROM SOFTWARE_APPROVED WHERE Id_Computer = " & one))

            computers.CurrentCell = computers.Rows(1).Cells(0)
            GetType(DataGridView).GetMethod("ProcessDataGridViewKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(computers, {New KeyEventArgs(Keys.Delete)})
            Assert.Equal({"Are you sure to Approved all software of Pc  PC-ONE ? ", "Are you sure to Delete all Data of Computer PC-TWO ?"}, questions)
            Assert.Equal({"PC-ONE"}, Column(computers, 0))
            Assert.Equal(0L, FreshDatabase.Scalar("SELECT (SELECT count(*) FROM COMPUTER WHERE Id = " & two & ") + (SELECT count(*) FROM DISK) + (SELECT count(*) FROM USER WHERE Id_Computer = " & two & ")"))
        Finally
            answer.Dispose()
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheProcessesTabShowsTheSelectedComputersProcessesOfTheChosenDate()
        Dim times() As Integer = TwoComputers(FreshDatabase.Open())
        Dim form As ZALRORA.FormServer = ZalroraStartTests.MainForm()
        Try
            ZalroraStartTests.Show(form)
            form.PopulatingListboxProcess()
            Dim computers As ListBox = CType(Find(form, "ListBox2"), ListBox)
            Assert.Equal({"PC-ONE", "PC-TWO"}, computers.Items.Cast(Of String)().ToArray())

            computers.SelectedIndex = 0
            Dim dates As ComboBox = CType(Find(form, "ComboBox3"), ComboBox)
            Assert.Equal(times.Select(Function(t) ManagementDate.EpochToDateTime(t).ToString()).ToArray(), dates.Items.Cast(Of String)().ToArray())
            Assert.Equal(1, dates.SelectedIndex)
            Assert.Equal({"editor", "init"}, Column(Find(form, "gridProcess"), 1))

            dates.SelectedIndex = 0
            Assert.Equal({"init"}, Column(Find(form, "gridProcess"), 1))
            Assert.Equal("100", Column(Find(form, "gridProcess"), 2).Single())

            ' ComboBox5 holds the number of rows shown.
            Find(form, "ComboBox5").Text = "1"
            dates.SelectedIndex = 1
            Assert.Single(Column(Find(form, "gridProcess"), 1))
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ACtrlClickOrATextFilterNarrowsATabToItsRows()
        TwoComputers(FreshDatabase.Open())
        Dim form As ZALRORA.FormServer = ZalroraStartTests.MainForm()
        Try
            ZalroraStartTests.Show(form)
            Dim ctrlDown As New KeyEventArgs(Keys.ControlKey)

            ' Computers: a Ctrl+click on a name keeps that computer, from the refresh button on.
            ShowTab(form, 1)
            Dim computers As DataGridView = CType(Find(form, "ComputerDataGrid1"), DataGridView)
            Assert.Equal({"PC-ONE", "PC-TWO"}, Column(computers, 0))
            Raise(form, "gridComputer_KeyDown", computers, ctrlDown)
            computers.CurrentCell = computers.Rows(1).Cells(0)
            Raise(form, "gridComputer_KeyUP", computers, ctrlDown)
            Assert.Equal("ComputerName = 'PC-TWO'", Find(form, "TextBox1").Text)
            Raise(form, "Button1_Click", Find(form, "Button1"), EventArgs.Empty)
            Assert.Equal({"PC-TWO"}, Column(computers, 0))

            ' OS: a date cell becomes a filter on OS.Date in epoch seconds.
            form.PopulatingOS()
            Dim os As DataGridView = CType(Find(form, "gridOS"), DataGridView)
            Assert.Equal({"PC-ONE", "PC-TWO"}, Column(os, 0))
            Raise(form, "gridOS_KeyDown", os, ctrlDown)
            os.CurrentCell = os.Rows(1).Cells(5)
            Raise(form, "gridOS_CellClick", os, New DataGridViewCellEventArgs(5, 1))
            Assert.Equal("Date = '" & os.Rows(1).Cells(5).Value.ToString() & "'", form.os)
            form.PopulatingOS()
            Assert.Equal({"PC-TWO"}, Column(os, 0))

            ' Processes: a name cell.
            form.PopulatingProcess()
            Dim processes As DataGridView = CType(Find(form, "gridProcess"), DataGridView)
            Assert.Equal(4, processes.Rows.Count)
            processes.CurrentCell = processes.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(1).Value.Equals("init")).Cells(1)
            Raise(form, "DataGridView3_CellContentClick", processes, New DataGridViewCellEventArgs(1, processes.CurrentCell.RowIndex))
            form.PopulatingProcess()
            Assert.Equal({"init", "init"}, Column(processes, 1))

            ' ProcessesReport: a date cell becomes a filter on PROCESS_APPROVED.Date.
            Dim report As ZALRORA.ProcessDataGrid = CType(Find(form, "ProcessDataGrid1"), ZALRORA.ProcessDataGrid)
            report.PopulatingReportProcess(Database.GetInstance().GetNewProcess(form.Reportprocess, Nothing))
            Assert.Equal(3, report.Rows.Count)
            report.CurrentCell = report.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(1).Value.Equals("editor")).Cells(3)
            Raise(form, "DataGridView8_CellContentClick", report, New DataGridViewCellEventArgs(3, report.CurrentCell.RowIndex))
            Assert.StartsWith("PROCESS_APPROVED.Date = '", form.Reportprocess)
            report.PopulatingReportProcess(Database.GetInstance().GetNewProcess(form.Reportprocess, Nothing))
            Assert.Equal({"editor"}, Column(report, 1))

            ' Users: the filter as typed in the text box.
            form.user = "Domain = 'WORKGROUP' AND IP = '127.0.0.2'"
            form.PopulatingUser()
            Assert.Equal({"bob"}, Column(Find(form, "gridUser"), 1))
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SpaceApprovesTheSelectedNewProcessAndCtrlHoldsTheClickFilter()
        Dim db As Database = FreshDatabase.Open()
        TwoComputers(db)
        Dim form As ZALRORA.FormServer = ZalroraStartTests.MainForm()
        Try
            ZalroraStartTests.Show(form)
            ShowTab(form, 7)
            Dim grid As ZALRORA.ProcessDataGrid = CType(Find(form, "ProcessDataGrid1"), ZALRORA.ProcessDataGrid)
            Assert.Equal({"editor", "init", "shell"}, Column(grid, 1).OrderBy(Function(n) n).ToArray())
            Dim editor As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(1).Value.Equals("editor"))
            grid.CurrentCell = editor.Cells(1)

            Raise(form, "ProcessDataGrid1_KeyDown", grid, New KeyEventArgs(Keys.ControlKey))
            Assert.True(form.ctrl)
            Raise(form, "ProcessDataGrid1_KeyUp", grid, New KeyEventArgs(Keys.ControlKey))
            Assert.False(form.ctrl)

            Raise(form, "ProcessDataGrid1_KeyUp", grid, New KeyEventArgs(Keys.Space))
            Assert.Equal(True, editor.Cells(4).Value)
            Assert.Equal(1L, FreshDatabase.Scalar("SELECT APPROVED FROM PROCESS_APPROVED WHERE Name = 'editor'"))
            Assert.Equal(0L, FreshDatabase.Scalar("SELECT APPROVED FROM PROCESS_APPROVED WHERE Name = 'init'"))
            Raise(form, "ProcessDataGrid1_KeyUp", grid, New KeyEventArgs(Keys.Space))
            Assert.Equal(False, editor.Cells(4).Value)
            Assert.Equal(0L, FreshDatabase.Scalar("SELECT APPROVED FROM PROCESS_APPROVED WHERE Name = 'editor'"))
        Finally
            form.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs one of the printer button's branches and returns the words of the PDF it saved under
    ''' Reports. Mono then fails to open the PDF (it runs the file itself), as the button allows.
    ''' </summary>
    Private Shared Function Printed(prefix As String, print As Action(Of ZALRORA.Report)) As String
        For Each old As String In Directory.GetFiles(Path.Combine(Application.StartupPath, "Reports"), prefix & "*.pdf")
            File.Delete(old)
        Next
        Try
            print(New ZALRORA.Report())
        Catch ex As Win32Exception
        End Try
        Return Install.PdfText(Application.StartupPath, prefix & "*.pdf")
    End Function

    <Fact>
    Public Sub ThePrinterWritesTheRowsOfEachTab()
        Dim db As Database = FreshDatabase.Open()
        TwoComputers(db)
        Dim form As ZALRORA.FormServer = ZalroraStartTests.MainForm()
        Try
            ZalroraStartTests.Show(form)
            CType(Find(form, "ComputerDataGrid1"), ZALRORA.ComputerDataGrid).PopulatingComputer()
            Assert.Contains("Tower 2", Printed("ReportComputers_", Sub(r) r.docToPDF_Computer()))
            form.os = "ComputerName = 'PC-TWO'"
            form.PopulatingOS()
            Dim text As String = Printed("ReportOS_", Sub(r) r.docToPDF_OS())
            Assert.Contains("Windows 7", text)
            Assert.DoesNotContain("Debian", text)
            form.PopulatingProcess()
            Assert.Contains("editor", Printed("ReportProcess_", Sub(r) r.docToPDF_Process()))
            form.PopulatingUser()
            Assert.Contains("bob", Printed("ReportUsers_", Sub(r) r.docToPDF_User()))
            ' The Softwares tab's rows, as PopolaDatagrid reads them.
            form.PopulatedSoftwares.AddRange(db.GetSoftware(form.software, "Monitor DESC"))
            Assert.Contains("Gamma Viewer", Printed("ReportSoftwares_", Sub(r) r.docToPDF_Software()))

            ' SoftwaresReport: the report of each software, printed in Dialog1's layout.
            Dim pcs As CommonLibrary.PCData.Computer() = db.GetComputer(Nothing)
            db.Prepare_Report()
            Dim copy = db.GetDBMemoryBackupConnection()
            For Each software As CommonLibrary.PCData.Software In db.GetSoftware("", Nothing)
                form.TMPSoftwareReportList.AddRange(db.GetChanges(copy, True, 99999, "", pcs, software.Id_Software))
            Next
            form.Set_print_option("Only New Installed Softwares")
            text = Printed("ReportChangeSoftwares_", Sub(r) r.docToPDF_PrintReport())
            Assert.Contains("New Installed", text)
            Assert.Contains("Gamma Viewer", text)
            Assert.DoesNotContain("Beta Tool", text)
            form.Set_print_option("Only Removed Softwares")
            text = Printed("ReportChangeSoftwares_", Sub(r) r.docToPDF_PrintReport())
            Assert.Contains("Beta Tool", text)
            Assert.DoesNotContain("Gamma Viewer", text)
        Finally
            form.Close()
        End Try
    End Sub
End Class
