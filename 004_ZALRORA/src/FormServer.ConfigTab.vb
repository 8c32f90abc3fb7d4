Imports CommonLibrary

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'save the server configuration, then the tab shows it
        Dim ErrorLevel As Integer = [Enum].Parse(GetType(Logger.ErrorLevel), ComboBox7.Text)
        db.SetConfig(TextBox3.Text, TextBox4.Text, CheckBox6.Checked, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox8.Text, ErrorLevel, CheckBox7.Checked, TextBox10.Text, CheckBox8.Checked)
        config = db.GetConfig()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        'test mail to the Mail From address, through the SMTP fields
        Dim report As New Report
        report.Send_Mail_Test(TextBox10.Text, Nothing, "Test")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        db.Setschedule(TextBox11.Text, ComboBox1.Text, ComboBox2.Text, NumericUpDown1.Value, NumericUpDown2.Value, NumericUpDown3.Value)
        PopulatingSchedule()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        db.Deleteschedule(TextBox11.Text, ComboBox1.Text, ComboBox2.Text, NumericUpDown1.Value, NumericUpDown2.Value, NumericUpDown3.Value)
        PopulatingSchedule()
    End Sub

    Private Sub ScheduleDatagrid_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ScheduleDatagrid.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        Dim cells As DataGridViewCellCollection = ScheduleDatagrid.Rows(e.RowIndex).Cells
        TextBox11.Text = cells(0).Value
        ComboBox1.Text = cells(1).Value
        ComboBox2.Text = cells(2).Value
        NumericUpDown1.Value = cells(3).Value
        NumericUpDown2.Value = cells(4).Value
        NumericUpDown3.Value = cells(5).Value
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        'the listener reads the day number as the day of the month (Monthly), the day of the week from Sunday = 0 (Weekly), or not at all (Daily)
        Select Case ComboBox2.Text
            Case "Monthly"
                NumericUpDown1.Maximum = 31
                NumericUpDown1.Minimum = 1
            Case "Weekly"
                NumericUpDown1.Minimum = 0
                NumericUpDown1.Maximum = 6
            Case Else
                NumericUpDown1.Minimum = 0
                NumericUpDown1.Maximum = 0
        End Select
        NumericUpDown1.Enabled = ComboBox2.Text <> "Daily"
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'install the listener as the service DaemonZALVAVIA and start it
        Process.Start("sc.exe", "create DaemonZALVAVIA binPath= """ & Application.StartupPath & "\ListenerZALVAVIA.exe"" start= auto").WaitForExit()
        Process.Start("sc.exe", "start DaemonZALVAVIA")
        Me.Button9.Enabled = False
        Me.Button10.Enabled = True
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        'stop the service DaemonZALVAVIA and uninstall it
        Process.Start("sc.exe", "stop DaemonZALVAVIA").WaitForExit()
        Process.Start("sc.exe", "delete DaemonZALVAVIA").WaitForExit()
        Me.Button9.Enabled = True
        Me.Button10.Enabled = False
    End Sub
End Class
