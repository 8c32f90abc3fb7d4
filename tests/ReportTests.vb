Imports System.IO
Imports System.Windows.Forms

''' <summary>Each report lists the rows of db.sqlite; the rules of the change reports.</summary>
Public Class ReportTests

    ''' <summary>
    ''' PC-ONE scanned twice, two hours apart, stored through the Database methods as esegui_queue
    ''' stores a snapshot: Beta Tool is gone from the second one and Gamma Viewer is new in it.
    ''' </summary>
    Public Shared Function TwoSnapshots(db As Database) As Long
        Dim t2 As Integer = ManagementDate.DateTimeToEpoch(Now), t1 As Integer = t2 - 7200
        Dim softwares()() As String = {({"Alpha Editor", "1.0", "Alpha Inc"}), ({"Beta Tool", "2.0", "Beta Ltd"}), ({"Gamma Viewer", "3.1", "Gamma Co"})}
        db.AddComputer("PC-ONE", "Acme", "Box 9", "x64-based PC", "8388608", t2)
        Dim pc As Long = db.Get_Last_Id_ComputerName("PC-ONE")
        db.AddOS(pc, "Debian GNU/Linux", "64-bit", "12", "/usr", t2)
        db.AddUser(pc, "alice", "WORKGROUP", "Member", "127.0.0.1", t2)
        Dim bulk As String = ""
        For Each s As String() In softwares
            bulk &= db.AddSoftware(pc, s(0), s(1), s(2), "", t1)
        Next
        db.FastWrite(bulk)
        For Each snapshot In {New With {.At = t1, .Items = {softwares(0), softwares(1)}}, New With {.At = t2, .Items = {softwares(0), softwares(2)}}}
            bulk = ""
            For Each s As String() In snapshot.Items
                bulk &= db.AddSoftware_PC(pc, s(0), s(1), s(2), "reg", snapshot.At)
            Next
            db.FastWrite(bulk)
        Next
        Return pc
    End Function

    ''' <summary>An install folder holding the database that this process built.</summary>
    Public Shared Function InstallWithDatabase() As Install
        Dim install As New Install()
        File.Copy(Path.Combine(Application.StartupPath, "db.sqlite"), Path.Combine(install.Folder, "db.sqlite"))
        Return install
    End Function

    <Theory>
    <InlineData("OS", "ReportOS_*.pdf", "Debian GNU/Linux", Nothing)>
    <InlineData("Computers", "ReportComputers_*.pdf", "Box 9", Nothing)>
    <InlineData("Users", "ReportUsers_*.pdf", "alice", Nothing)>
    <InlineData("New", "ReportNewSoftwares_*.pdf", "Gamma Viewer", "Beta Tool")>
    <InlineData("Removed", "ReportRemovedSoftwares_*.pdf", "Beta Tool", "Gamma Viewer")>
    Public Sub ReportEngineListsTheRowsOfTheDatabase(type As String, pattern As String, listed As String, left As String)
        TwoSnapshots(FreshDatabase.Open())
        Dim install As Install = InstallWithDatabase()
        install.Run("ReportEngine.exe", "someone@example.org " & type)
        Dim text As String = install.PdfText(pattern)
        Assert.Contains("PC-ONE", text)
        Assert.Contains(listed, text)
        If left IsNot Nothing Then Assert.DoesNotContain(left, text)
    End Sub

    <Fact>
    Public Sub ApprovedInstallsAndRemovalsLeaveTheChangeReports()
        Dim db As Database = FreshDatabase.Open()
        Dim pc As Long = TwoSnapshots(db)
        Dim alpha As Integer = db.GetSoftware("SoftwareName = 'Alpha Editor'", Nothing)(0).Id_Software
        Dim beta As Integer = db.GetSoftware("SoftwareName = 'Beta Tool'", Nothing)(0).Id_Software
        Dim status = Function(id As Integer) As String()
                         db.GetCount("software") ' as elabora_report does first: it opens the connection
                         db.Prepare_Report()
                         Dim state As Dictionary(Of String, String) = db.CheckStatusSoftware(db.GetDBMemoryBackupConnection(), id)
                         Return state.Keys.ToArray()
                     End Function
        Assert.Equal({alpha & "," & pc & ",installed", alpha & "," & pc & ",newinstalled"}, status(alpha))
        Assert.Equal({beta & "," & pc & ",removed"}, status(beta))

        db.ChangeApprovedSoftware(pc, alpha)
        db.ChangeApprovedSoftware(pc, beta, Nothing, True)
        Assert.Equal({alpha & "," & pc & ",installed"}, status(alpha))
        Assert.Empty(status(beta))

        Dim install As Install = InstallWithDatabase()
        install.Run("ReportEngine.exe", "someone@example.org New")
        install.Run("ReportEngine.exe", "someone@example.org Removed")
        Dim text As String = install.PdfText("ReportNewSoftwares_*.pdf")
        Assert.Contains("Gamma Viewer", text)
        Assert.DoesNotContain("Alpha Editor", text)
        Assert.DoesNotContain("Beta Tool", install.PdfText("ReportRemovedSoftwares_*.pdf"))
    End Sub
End Class
