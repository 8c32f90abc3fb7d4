Imports CommonLibrary.PCData
Imports System.Net.Sockets
Imports System.Threading
Imports System.Net.Mail
Imports System.Security
Imports System.Security.Cryptography
Imports System.Threading.Thread

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'disegno la tabella OS

        gridOS.Columns.Add("ComputerName", "ComputerName")
        gridOS.Columns.Add("OSName", "OSName")
        gridOS.Columns.Add("OSBit", "OSBit")
        gridOS.Columns.Add("OSVersion", "OSVersion")
        gridOS.Columns.Add("WindowsDir", "WindowsDir")
        gridOS.Columns.Add("Date", "Date")
        gridOS.RowsDefaultCellStyle.BackColor = Color.Azure
        gridOS.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        gridOS.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        ' disegno la tabella Process

        gridProcess.Columns.Add("ComputerName", "ComputerName")
        gridProcess.Columns.Add("Name", "Name")
        gridProcess.Columns.Add("Memory (KB)", "Memory (KB)")
        gridProcess.Columns.Add("Date", "Date")
        gridProcess.RowsDefaultCellStyle.BackColor = Color.Azure
        gridProcess.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        gridProcess.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        'disegno la tabella Users
        gridUser.Columns.Add("ComputerName", "ComputerName")
        gridUser.Columns.Add("UserName", "UserName")
        gridUser.Columns.Add("Domain", "Domain")
        gridUser.Columns.Add("DomainRole", "DomainRole")
        gridUser.Columns.Add("IP", "IP")
        gridUser.Columns.Add("Date", "Date")
        gridUser.RowsDefaultCellStyle.BackColor = Color.Azure
        gridUser.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        gridUser.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        'disegno Disk
        DataGridDisk.Columns.Add("Label", "Label")
        DataGridDisk.Columns.Add("Size", "Size (GB)")
        DataGridDisk.Columns.Add("Free", "Free (GB)")
        DataGridDisk.Columns.Add("% Free", "% Free")
        DataGridDisk.Columns.Add("Date", "Date")
        DataGridDisk.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridDisk.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridDisk.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        'disegno Processor
        DataGridProcessor.Columns.Add("DeviceID", "DeviceID")
        DataGridProcessor.Columns.Add("Name", "Name")
        DataGridProcessor.Columns.Add("Availability", "Availability")
        DataGridProcessor.Columns.Add("Architecture", "Architecture")
        DataGridProcessor.Columns.Add("CpuStatus", "CpuStatus")
        DataGridProcessor.Columns.Add("CurrentClockSpeed", "CurrentClockSpeed")
        DataGridProcessor.Columns.Add("MaxClockSpeed", "MaxClockSpeed")
        DataGridProcessor.Columns.Add("L2CacheSize", "L2CacheSize")
        DataGridProcessor.Columns.Add("Date", "Date")
        DataGridProcessor.RowsDefaultCellStyle.BackColor = Color.Azure
        DataGridProcessor.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        DataGridProcessor.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        'disegno la tabella dello schedule
        ScheduleDatagrid.Columns.Add("Mail Destination", "Mail Destination")
        ScheduleDatagrid.Columns.Add("Type of Report", "Type of Report")
        ScheduleDatagrid.Columns.Add("Frequency", "Frequency")
        ScheduleDatagrid.Columns.Add("Day", "Day")
        ScheduleDatagrid.Columns.Add("Hour", "Hour")
        ScheduleDatagrid.Columns.Add("Minute", "Minute")
        ScheduleDatagrid.RowsDefaultCellStyle.BackColor = Color.Azure
        ScheduleDatagrid.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        ScheduleDatagrid.RowsDefaultCellStyle.SelectionBackColor = Color.SkyBlue

        CheckBox4.Checked = True
    End Sub


    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles GridReportPCSoftware.Selected

        If GridReportPCSoftware.SelectedIndex = 0 Then
            Button1.Enabled = True
            TextBox2.Visible = False
            TextBox1.Text = ""
        End If


        If GridReportPCSoftware.SelectedIndex = 1 Then
            Button1.Enabled = True
            TextBox2.Visible = False
            TextBox1.Text = computer
        End If

        If GridReportPCSoftware.SelectedIndex = 2 Then
            Button1.Enabled = True
            TextBox2.Visible = False
            TextBox1.Text = os
        End If

        If GridReportPCSoftware.SelectedIndex = 3 Then
            Button1.Enabled = True
            TextBox2.Visible = False
            TextBox1.Text = process_filter
        End If

        If GridReportPCSoftware.SelectedIndex = 4 Then
            Button1.Enabled = True
            TextBox2.Visible = False
            TextBox1.Text = software
        End If

        If GridReportPCSoftware.SelectedIndex = 5 Then
            Button1.Enabled = True
            TextBox2.Visible = False
            TextBox1.Text = user
        End If

        If GridReportPCSoftware.SelectedIndex = 6 Then
            Button1.Enabled = False
            TextBox2.Visible = True
            TextBox1.Text = Reportsoftware
            TextBox2.Text = ReportPCsoftware
        End If

        If GridReportPCSoftware.SelectedIndex = 7 Then
            Button1.Enabled = True
            TextBox2.Visible = False
            TextBox1.Text = Reportprocess
        End If

        If GridReportPCSoftware.SelectedIndex = 8 Then

            If config Is Nothing Then

                config = db.GetConfig()
            End If



            TextBox3.Text = config.ServerPort.ToString()
            TextBox4.Text = config.MaxDayToKeep.ToString()
            TextBox5.Text = config.SmtpServer
            TextBox6.Text = config.SmtpPort.ToString
            TextBox7.Text = config.SmtpUser
            TextBox8.Text = config.SmtpPassword
            TextBox10.Text = config.MailFrom.ToString
            CheckBox6.Checked = config.CaptureException
            CheckBox7.Checked = config.RegistryLog
            CheckBox8.Checked = CBool(config.SSLTSL)
            Dim s As String = config.ErrorLevel.ToString

            Select Case s

                Case "1"
                    ComboBox7.Text = "LOG_DEBUG"
                Case "2"
                    ComboBox7.Text = "LOG_INFO"
                Case "3"
                    ComboBox7.Text = "LOG_WARNING"
                Case "4"
                    ComboBox7.Text = "LOG_ERR"
                Case Else
                    ComboBox7.Text = "LOG_CRIT"
            End Select

            'Insert Schedule Report

            Me.PopulatingSchedule()

            'Insert Button Start AND stop server
            Dim processProvvisori As System.Diagnostics.Process() = System.Diagnostics.Process.GetProcessesByName("DaemonZALVAVIA")

            If processProvvisori.Length = 0 Then

                Me.Button9.Enabled = True
                Me.Button10.Enabled = False
            Else
                Me.Button9.Enabled = False
                Me.Button10.Enabled = True
            End If


        End If


        If GridReportPCSoftware.SelectedIndex = 9 Then
            TextBox2.Visible = False

            Dim a As Boolean = False
            a = db.GetIfIsLicensed()
            If a = True Then
                Button2.Enabled = False

            End If
        End If


    End Sub


    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridReportPCSoftware.SelectedIndexChanged

        If GridReportPCSoftware.SelectedIndex = 1 Then
            Button1.Enabled = True
            TextBox1.Text = computer
            TextBox2.Visible = False
        End If

        If GridReportPCSoftware.SelectedIndex = 2 Then
            Button1.Enabled = True
            TextBox1.Text = os
            TextBox2.Visible = False
            PopulatingOS()
        End If

        If GridReportPCSoftware.SelectedIndex = 3 Then
            Button1.Enabled = True
            TextBox1.Text = process_filter
            PopulatingListboxProcess()
            TextBox2.Visible = False
            PopulatingProcess()
        End If

        If GridReportPCSoftware.SelectedIndex = 4 Then
            Button1.Enabled = True
            PopulatingListboxSoftware()
            TextBox1.Text = software
            TextBox2.Visible = False
        End If

        If GridReportPCSoftware.SelectedIndex = 5 Then
            Button1.Enabled = True
            TextBox1.Text = user
            TextBox2.Visible = False
            PopulatingUser()
        End If

        If GridReportPCSoftware.SelectedIndex = 6 Then
            Button1.Enabled = False
            If TextBox2.Text.Length > 0 Then
                TextBox2.Visible = True
            End If


            TextBox1.Text = Reportsoftware
            TextBox2.Text = ReportPCsoftware
        End If

        If GridReportPCSoftware.SelectedIndex = 7 Then
            Button1.Enabled = True
            TextBox1.Text = Reportprocess
            TextBox2.Visible = False
        End If

        If stop_report = True Then
            Button3.Text = "Stop"
        Else
            Button3.Text = "Update"
        End If

        If GridReportPCSoftware.SelectedIndex = 8 Then

            Dim dativari As Config

            dativari = db.GetConfig()
            TextBox3.Text = dativari.ServerPort.ToString()
            TextBox4.Text = dativari.MaxDayToKeep.ToString()
            TextBox5.Text = dativari.SmtpServer
            TextBox6.Text = dativari.SmtpPort.ToString
            TextBox7.Text = dativari.SmtpUser
            TextBox8.Text = dativari.SmtpPassword

            CheckBox6.Checked = dativari.CaptureException
            CheckBox7.Checked = dativari.RegistryLog
            Dim s As String = dativari.ErrorLevel.ToString

            Select Case s

                Case "1"
                    ComboBox7.Text = "LOG_DEBUG"
                Case "2"
                    ComboBox7.Text = "LOG_INFO"
                Case "3"
                    ComboBox7.Text = "LOG_WARNING"
                Case "4"
                    ComboBox7.Text = "LOG_ERR"
                Case Else
                    ComboBox7.Text = "LOG_CRIT"
            End Select
        End If

        If db.GetIfIsLicensed() = False Then


            GridReportPCSoftware.SelectedTab = TabPage9

            ControlBox = False

        End If

    End Sub
    Public Sub PopulatingSchedule()

        Dim result As New List(Of SCHEDULE)
        result = db.Getschedule()
        ScheduleDatagrid.Rows.Clear()

        For Each schedule As SCHEDULE In result
            ScheduleDatagrid.Rows.Add(New String() {schedule.destination, schedule.type, schedule.frequency, CStr(schedule.day), CStr(schedule.hour), CStr(schedule.minute)})
        Next
        Me.gridOS.AutoResizeColumns()


    End Sub
    Public Sub PopulatingOS()


        PopulatedOS.Clear()

        Dim ops() As CommonLibrary.PCData.OperatingSystem
        ops = db.GetOs(os)
        gridOS.Rows.Clear()
        Dim dataString As String
        For Each op As CommonLibrary.PCData.OperatingSystem In ops
            PopulatedOS.Add(op)
            dataString = String.Format("{0:yyyy-MM-dd HH:mm:ss}", DateTime.Parse(CommonLibrary.ManagementDate.EpochToDateTime(op.OPSDate).ToString()))
            gridOS.Rows.Add(New String() {op.Id_Computer, op.NameOS, op.BitOS, op.VersionOS, op.WindowsDir, DateTime.Parse(dataString).ToString()})
        Next


        Me.gridOS.AutoResizeColumns()

    End Sub
    Public Sub PopulatingListboxProcess()


        ListBox2.Items.Clear()
        For Each item In db.GetComputerProcess()
            ListBox2.Items.Add(item)


        Next


    End Sub
    Public Sub PopulatingListboxSoftware()


        ListBox3.Items.Clear()
        For Each item In db.GetComputerSoftware()
            ListBox3.Items.Add(item)


        Next


    End Sub
    Public Sub PopulatingProcess()

        PopulatedProcess.Clear()
        Dim processes() As CommonLibrary.PCData.Process
        Dim tmp As String = Me.process_filter
        processes = db.GetProcess(tmp, ComboBox5.Text)


        gridProcess.Rows.Clear()
        For Each proc As CommonLibrary.PCData.Process In processes
            PopulatedProcess.Add(proc)

            gridProcess.Rows.Add(New Object() {proc.Id_Computer, proc.NameProcess, Convert.ToInt64(proc.MemoryProcess), DateTime.Parse(CommonLibrary.ManagementDate.EpochToDateTime(proc.DateProcess).ToString())})
        Next

        Me.gridOS.AutoResizeColumns()


    End Sub


    Public Sub PopulatingUser()


        PopulatedUsers.Clear()
        Dim populusers() As User
        If CheckBox4.Checked Then
            populusers = db.GetUser(user, "user.UserName")
        Else
            populusers = db.GetUser(user, Nothing)
        End If



        gridUser.Rows.Clear()
        For Each popuser As User In populusers
            PopulatedUsers.Add(popuser)
            gridUser.Rows.Add(New String() {popuser.Id_Computer, popuser.Username, popuser.Domain, popuser.DomainRole, popuser.IP, DateTime.Parse(CommonLibrary.ManagementDate.EpochToDateTime(popuser.DatePc).ToString()).ToString()})
        Next
        Me.gridOS.AutoResizeColumns()


    End Sub

    Private Sub ComputerDataGrid1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ComputerDataGrid1.CellClick
        Me.computer = EasyQuery.AddWhere(sender, Me.computer, Me.ctrl).ToString
        TextBox1.Text = Me.computer
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ComputerDataGrid1.CellClick
        Me.computer = EasyQuery.AddWhere(sender, Me.computer, Me.ctrl).ToString
        TextBox1.Text = Me.computer
    End Sub

    Private Sub gridOS_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridOS.CellClick
        Me.os = EasyQuery.AddWhere(sender, Me.os, Me.ctrl).ToString
        TextBox1.Text = Me.os
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridProcess.CellContentClick
        Me.process_filter = EasyQuery.AddWhere(sender, Me.process_filter, Me.ctrl).ToString
        TextBox1.Text = Me.process_filter
    End Sub

    Private Sub DataGridView5_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridUser.CellContentClick
        Me.user = EasyQuery.AddWhere(sender, Me.user, Me.ctrl).ToString
        TextBox1.Text = Me.user
    End Sub

    Private Sub DataGridView6_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ReportDataGrid1.CellContentClick
        Me.Reportsoftware = EasyQuery.AddWhere(sender, Me.Reportsoftware, Me.ctrl).ToString
        TextBox1.Text = Me.Reportsoftware
    End Sub

    Private Sub DataGridView8_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProcessDataGrid1.CellContentClick
        Me.Reportprocess = EasyQuery.AddWhere(sender, Me.Reportprocess, Me.ctrl).ToString
        TextBox1.Text = Me.Reportprocess
    End Sub

    Private Sub DataGridView4_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SoftwareDataGrid2.CellContentClick
        Me.software = EasyQuery.AddWhere(sender, Me.software, Me.ctrl).ToString
        TextBox1.Text = Me.software
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If GridReportPCSoftware.SelectedIndex = 1 Then
            PopolaDatagrid()
            ComputerDataGrid1.Enabled = True
        End If

        If GridReportPCSoftware.SelectedIndex = 2 Then
            PopulatingOS()
            ComputerDataGrid1.Enabled = False
        End If

        If GridReportPCSoftware.SelectedIndex = 3 Then
            PopulatingProcess()
            ComputerDataGrid1.Enabled = False
        End If

        If GridReportPCSoftware.SelectedIndex = 4 Then
            PopolaDatagrid()
            ComputerDataGrid1.Enabled = False
        End If

        If GridReportPCSoftware.SelectedIndex = 5 Then
            PopulatingUser()
            ComputerDataGrid1.Enabled = False
        End If

        If GridReportPCSoftware.SelectedIndex = 6 Then
            PopolaDatagrid()
            ComputerDataGrid1.Enabled = False
        End If

        If GridReportPCSoftware.SelectedIndex = 7 Then
            ComputerDataGrid1.Enabled = False
            PopolaDatagrid()
        End If


    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        If e.KeyCode = Keys.Enter Then

            If GridReportPCSoftware.SelectedIndex = 1 Then
                PopolaDatagrid()
            End If

            If GridReportPCSoftware.SelectedIndex = 2 Then
                PopulatingOS()
            End If

            If GridReportPCSoftware.SelectedIndex = 3 Then
                PopulatingProcess()
            End If

            If GridReportPCSoftware.SelectedIndex = 4 Then
                PopolaDatagrid()

            End If

            If GridReportPCSoftware.SelectedIndex = 5 Then
                PopulatingUser()
            End If

            If GridReportPCSoftware.SelectedIndex = 6 Then
                PopolaDatagrid()

            End If

            If GridReportPCSoftware.SelectedIndex = 7 Then
                PopolaDatagrid()

            End If

        End If
    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If GridReportPCSoftware.SelectedIndex = 1 Then
            Me.computer = TextBox1.Text


        End If

        If GridReportPCSoftware.SelectedIndex = 2 Then
            Me.os = TextBox1.Text
        End If

        If GridReportPCSoftware.SelectedIndex = 3 Then
            Me.process_filter = TextBox1.Text
        End If

        If GridReportPCSoftware.SelectedIndex = 4 Then
            Me.software = TextBox1.Text

        End If

        If GridReportPCSoftware.SelectedIndex = 5 Then

            Me.user = TextBox1.Text


        End If

        If GridReportPCSoftware.SelectedIndex = 6 Then
            Me.Reportsoftware = TextBox1.Text
            Me.ReportPCsoftware = TextBox2.Text
        End If

        If GridReportPCSoftware.SelectedIndex = 7 Then
            Me.Reportprocess = TextBox1.Text
        End If

    End Sub

    Private Sub TabControl7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridReportPCSoftware.SelectedIndexChanged
        PopolaDatagrid()

    End Sub

    Public Sub PopolaDatagrid()


        If GridReportPCSoftware.SelectedTab.Text = "Computers" Then

            ComputerDataGrid1.Enabled = False
            Cursor.Current = Cursors.WaitCursor
            ComputerDataGrid1.PopulatingComputer()
            Cursor.Current = Cursors.Default
            ComputerDataGrid1.Enabled = True
        End If

        If GridReportPCSoftware.SelectedTab.Text = "ProcessesReport" Then

            Cursor.Current = Cursors.WaitCursor

            Dim processes As New List(Of ReportProcess)
            processes = db.GetNewProcess(Reportprocess, Nothing)


            ProcessDataGrid1.PopulatingReportProcess(processes)

            Cursor.Current = Cursors.Default
        End If

        If GridReportPCSoftware.SelectedTab.Text = "Softwares" Then
            Cursor.Current = Cursors.WaitCursor

            Dim softwares_Enum As Object()

            Dim software1 As New List(Of Software)

            softwares_Enum = db.GetSoftware(software, "Monitor DESC")

            PopulatedSoftwares.Clear()
            For Each softw2 As Object In softwares_Enum
                software1.Add(softw2)
                PopulatedSoftwares.Add(softw2)
            Next

            SoftwareDataGrid2.PopulatingSoftware(software1)

            Cursor.Current = Cursors.Default
        End If

        If GridReportPCSoftware.SelectedTab.Text = "Connected Clients" Then UPdate_Listbox_Connected()

    End Sub

    Public Sub UPdate_Listbox_Connected()
        Cursor.Current = Cursors.WaitCursor
        ListView1.Items.Clear()

        Dim ConnectedWindowsVersion As Integer

        Dim clients As New ArrayList
        clients = db.GetConnected

        For Each client In clients

            Try

                Dim computers As Computer()
                computers = db.GetComputer("ComputerName = '" & client.ToString.Replace("'", "''") & "'")
                Dim computer_id As Integer = computers(0).Id
                Dim PCOperatingsystems As CommonLibrary.PCData.OperatingSystem() = db.GetOs("id_Computer = '" & computer_id & "'")

                ConnectedWindowsVersion = 0

                If PCOperatingsystems.Length > 0 Then

                    If PCOperatingsystems(0).NameOS.Contains("XP") Or PCOperatingsystems(0).NameOS.Contains("2003") Then ConnectedWindowsVersion = -1
                    If PCOperatingsystems(0).NameOS.Contains("Vista") Then ConnectedWindowsVersion = -2
                    If PCOperatingsystems(0).NameOS.Contains("8") Then ConnectedWindowsVersion = -3
                    If PCOperatingsystems(0).NameOS.Contains("7") Or PCOperatingsystems(0).NameOS.Contains("2008") Then ConnectedWindowsVersion = -4

                Else

                    ConnectedWindowsVersion = -1

                End If

                ListView1.Items.Add(client.ToString, 0)

            Catch ex As Exception

            End Try

        Next

        Label13.Text = ListView1.Items.Count.ToString

        Cursor.Current = Cursors.Default

    End Sub

    Private Sub gridOS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gridOS.KeyDown
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = True
        End If
    End Sub

    Private Sub gridOS_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gridOS.KeyUp
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = False
        End If
    End Sub
    Private Sub gridComputer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComputerDataGrid1.KeyDown
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = True
        End If
    End Sub
    Private Sub gridComputer_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComputerDataGrid1.KeyUp
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = False
        End If
    End Sub

    Private Sub SoftwareDataGrid2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SoftwareDataGrid2.KeyDown
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = True
        End If
    End Sub

    Private Sub SoftwareDataGrid2_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SoftwareDataGrid2.KeyUp
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = False
        End If
    End Sub
    Private Sub gridProcess_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gridProcess.KeyDown
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = True
        End If
    End Sub

    Private Sub gridProcess_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gridProcess.KeyUp
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = False
        End If
    End Sub

    Private Sub gridUser_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gridUser.KeyDown
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = True
        End If
    End Sub

    Private Sub gridUser_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gridUser.KeyUp

        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = False
        End If
    End Sub


    Private Sub ReportDataGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ReportDataGrid1.KeyDown
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = True
        End If

    End Sub

    Private Sub ReportDataGrid1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ReportDataGrid1.KeyUp, ReportPCDataGrid1.KeyUp
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = False
        End If

        If e.KeyData = Keys.Space Then
            ReportPCDataGrid1.ChangeApproved()
        End If

    End Sub

    Private Sub ReportPCDataGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ReportPCDataGrid1.KeyDown
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = True
        End If

    End Sub
End Class
