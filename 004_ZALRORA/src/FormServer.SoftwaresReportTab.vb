Imports CommonLibrary.PCData

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the software report as the library's elabora_report does: Prepare_Report, a copy of
    ''' the database in memory, then GetChanges for each monitored software Id up to the highest
    ''' software Id, on the PCs of the ReportPCsoftware filter. "No Windows Update" leaves out the KB
    ''' entries, "Show Only Changes" keeps a software only when it is new or removed somewhere. A
    ''' click while it runs (stop_report set, the button reads Stop) ends it with the softwares done
    ''' so far.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If stop_report = True Then
            stop_report = False
            Return
        End If
        stop_report = True
        Button3.Text = "Stop"

        Dim where_filter As String = " MONITOR = 1 "
        If CheckBox1.Checked Then where_filter &= " AND SoftwareName NOT LIKE '%(KB%' "
        ' The count also opens the connection that Prepare_Report writes through.
        Dim total As Integer = db.GetCount("software", Nothing)
        Do While db.GetCount("software", " Id > " & total) > 0
            total += 1
        Loop

        If db.Prepare_Report() = False Then
            MsgBox("Error Prepare")
            stop_report = False
            Button3.Text = "Update"
            Return
        End If
        Dim con = db.GetDBMemoryBackupConnection()
        Dim pcs As Computer() = db.GetComputer(ReportPCsoftware)

        TMPSoftwareReportList = New List(Of ReportSoftware)
        ProgressBar1.Maximum = total
        ProgressBar1.Value = 0
        For i As Integer = 1 To total
            If stop_report = False Then Exit For
            If db.GetSoftware(" Id = " & i & " AND " & where_filter, Nothing).Length > 0 Then
                Dim results As List(Of ReportSoftware) = db.GetChanges(con, CheckBox1.Checked, 99999, Reportsoftware, pcs, i)
                If results.Count > 0 Then
                    Dim rs As ReportSoftware = results(0)
                    If rs.CurrentlyInstall.Count > 0 Or rs.Removed.Count > 0 Then
                        If CheckBox5.Checked = False Or rs.NewInstall.Count > 0 Or rs.Removed.Count > 0 Then TMPSoftwareReportList.Add(rs)
                    End If
                End If
            End If
            ProgressBar1.PerformStep()
            Application.DoEvents()
        Next
        db.CloseConnection(con)

        ReportDataGrid1.PopulatingReportSoftware(TMPSoftwareReportList)
        stop_report = False
        Button3.Text = "Update"
    End Sub

    ''' <summary>
    ''' Approves the software selected in ReportDataGrid1 on its PCs: on every one listed in
    ''' ReportPCDataGrid1 with "Approved Massive" checked, else on the selected one.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        For Each row As DataGridViewRow In ReportPCDataGrid1.Rows
            If (CheckBox3.Checked Or row.Selected) And CBool(row.Cells("Approved").Value) = False Then
                ReportPCDataGrid1.CurrentCell = row.Cells(0)
                ReportPCDataGrid1.ChangeApproved()
            End If
        Next
    End Sub

    Private Sub UninstallToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UninstallToolStripMenuItem.Click
        Disinstallazione(False)
    End Sub

End Class
