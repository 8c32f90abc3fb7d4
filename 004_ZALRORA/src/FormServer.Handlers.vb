Imports CommonLibrary
Imports CommonLibrary.PCData

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Connected Clients: GroupBox4 "Computer Selected" shows the selected client's computer.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        If ListView1.SelectedItems.Count = 0 Then Exit Sub

        Dim computers As Computer() = db.GetComputer("ComputerName = '" & ListView1.SelectedItems(0).Text.Replace("'", "''") & "'")
        If computers.Length = 0 Then Exit Sub
        Dim pc As Computer = computers(0)

        Label36.Text = pc.ComputerName
        Label34.Text = pc.Model
        Label32.Text = ManagementDate.EpochToDateTime(pc.PcDate).ToString
        Label30.Text = pc.Manufacturer
        Label38.Text = pc.SystemType
        Label40.Text = pc.PhisycalMemory
        Dim PCOperatingsystems As CommonLibrary.PCData.OperatingSystem() = db.GetOs("id_Computer = '" & pc.Id & "'")
        If PCOperatingsystems.Length > 0 Then Label42.Text = PCOperatingsystems(0).NameOS
        Label44.Text = db.Get_Last_User_Used_a_Computer(pc.Id)
    End Sub

    ''' <summary>
    ''' Processes: the selected computer's detection dates, the last one chosen.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        If ListBox2.SelectedItem Is Nothing Then Exit Sub

        ComboBox3.Items.Clear()
        For Each DateProcess As String In db.GetDateProcess(ListBox2.SelectedItem)
            ComboBox3.Items.Add(ManagementDate.EpochToDateTime(DateProcess).ToString)
        Next
        If ComboBox3.Items.Count > 0 Then ComboBox3.SelectedIndex = ComboBox3.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Processes: the selected computer's processes of the chosen date, within ComboBox5's row count.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.SelectedItem Is Nothing Or ListBox2.SelectedItem Is Nothing Then Exit Sub

        Me.process_filter = "ComputerName = '" & ListBox2.SelectedItem.ToString.Replace("'", "''") & "' AND Date = '" & ComboBox3.SelectedItem.ToString & "'"
        TextBox1.Text = Me.process_filter
        PopulatingProcess()
    End Sub

    Private Sub ProcessDataGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProcessDataGrid1.KeyDown
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = True
        End If
    End Sub

    Private Sub ProcessDataGrid1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProcessDataGrid1.KeyUp
        If e.KeyValue = Keys.ControlKey Then
            Me.ctrl = False
        End If

        If e.KeyData = Keys.Space Then
            ProcessDataGrid1.ChangeApproved()
        End If
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click
        PopolaDatagrid()
    End Sub

    ''' <summary>
    ''' The printer button: a PDF of the current tab under Reports; on SoftwaresReport, after
    ''' Dialog1's layout choice.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim print As New Report
        Try
            Select Case GridReportPCSoftware.SelectedIndex
                Case 1
                    print.docToPDF_Computer()
                Case 2
                    print.docToPDF_OS()
                Case 3
                    print.docToPDF_Process()
                Case 4
                    print.docToPDF_Software()
                Case 5
                    print.docToPDF_User()
                Case 6
                    If Dialog1.ShowDialog() = DialogResult.OK Then print.docToPDF_PrintReport()
            End Select
        Catch ex As System.ComponentModel.Win32Exception
            ' The PDF is saved; no program here opens it (Mono runs Process.Start's file itself).
        End Try
    End Sub

    ''' <summary>
    ''' The listener that Form1_Load launches closes with the window, while possible_close_ZALVAVIA allows it.
    ''' </summary>
    Private Sub FormServer_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If possible_close_ZALVAVIA Then
            For Each listener As System.Diagnostics.Process In System.Diagnostics.Process.GetProcessesByName("ListenerZALVAVIA")
                listener.Kill()
            Next
        End If
    End Sub
End Class
