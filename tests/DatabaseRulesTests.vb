Imports System.IO
Imports System.Windows.Forms

''' <summary>A new, empty db.sqlite where Database keeps it (Application.StartupPath), and a new Database over it.</summary>
Friend Class FreshDatabase
    Inherits Database

    Public Shared Function Open() As Database
        instance_ = Nothing
        File.Delete(Path.Combine(Application.StartupPath, "db.sqlite"))
        Return GetInstance()
    End Function

    Public Shared Function Scalar(sql As String) As Object
        Return Install.Scalar(Path.Combine(Application.StartupPath, "db.sqlite"), sql)
    End Function
End Class

''' <summary>The Database rules that storing a snapshot rests on.</summary>
Public Class DatabaseRulesTests

    <Fact>
    Public Sub AComputerIsInsertedOnceThenUpdated()
        Dim db As Database = FreshDatabase.Open()
        Assert.True(db.AddComputer("PC-1", "Maker", "Model A", "X64-based PC", "8192", 1000))
        Assert.True(db.AddComputer("PC-2", "Maker", "Model C", "X64-based PC", "4096", 1500))
        Assert.True(db.AddComputer("PC-1", "Maker", "Model B", "X64-based PC", "16384", 2000))

        Assert.Equal(2L, FreshDatabase.Scalar("SELECT count(*) FROM COMPUTER"))
        Assert.Equal("Model B", FreshDatabase.Scalar("SELECT Model FROM COMPUTER WHERE ComputerName = 'PC-1'"))
        Dim id As Long = db.Get_Last_Id_ComputerName("PC-1")
        Assert.Equal(FreshDatabase.Scalar("SELECT Id FROM COMPUTER WHERE ComputerName = 'PC-1'"), id)
        ' AlreadyExist gives the Id of a matching row, 0 for none, 999999 when the query fails.
        Assert.Equal(id, CLng(db.AlreadyExist("COMPUTER", "ComputerName = 'PC-1'")))
        Assert.Equal(0, CInt(db.AlreadyExist("COMPUTER", "ComputerName = 'PC-3'")))
        Assert.Equal(0L, db.Get_Last_Id_ComputerName("PC-3"))

        ' A user name and a disk label are stored as given, apostrophe included.
        db.AddUser(id, "o'brien", "WORKGROUP", "Member", "127.0.0.1", 2000)
        db.AddDisk(id, "Bob's disk", 100, 50, 2000)
        Assert.Equal("o'brien|Bob's disk", FreshDatabase.Scalar("SELECT (SELECT UserName FROM USER) || '|' || (SELECT Label FROM DISK)"))
        Assert.Equal(999999, CInt(db.AlreadyExist("NO_SUCH_TABLE", "")))
    End Sub

    <Fact>
    Public Sub SoftwareIsWrittenOnceAndLinkedToThePcOncePerDate()
        Dim db As Database = FreshDatabase.Open()
        Dim bulk As String = db.AddSoftware(1, "Tool", "1.0", "Maker", "uninstall", 1000)
        Assert.Contains("INSERT INTO SOFTWARE", bulk)
        db.FastWrite(bulk)
        Assert.Equal("", db.AddSoftware(1, "Tool", "1.0", "Maker", "uninstall", 2000))
        Assert.Contains("INSERT INTO SOFTWARE", db.AddSoftware(1, "Tool", "2.0", "Maker", "uninstall", 2000))

        Dim link As String = db.AddSoftware_PC(1, "Tool", "1.0", "Maker", "/opt/tool/uninstall", 1000)
        db.FastWrite(link)
        Assert.Equal(FreshDatabase.Scalar("SELECT Id FROM SOFTWARE WHERE SoftwareName = 'Tool'").ToString(), FreshDatabase.Scalar("SELECT Id_Software FROM SOFTWARE_PC"))
        Assert.Equal("/opt/tool/uninstall", FreshDatabase.Scalar("SELECT RegID FROM SOFTWARE_PC"))
        Assert.Equal("", db.AddSoftware_PC(1, "Tool", "1.0", "Maker", "/opt/tool/uninstall", 1000))
        Assert.NotEqual("", db.AddSoftware_PC(1, "Tool", "1.0", "Maker", "/opt/tool/uninstall", 2000))
    End Sub

    <Fact>
    Public Sub AProcessIsNewUntilItIsStored()
        Dim db As Database = FreshDatabase.Open()
        Assert.True(db.IsNewProcess("tool.exe"))
        Dim bulk As String = db.AddProcess(1, "tool.exe", "100", 1000)
        Assert.Contains("INSERT INTO PROCESS_APPROVED", bulk)
        db.FastWrite(bulk)
        Assert.False(db.IsNewProcess("tool.exe"))
        Assert.DoesNotContain("PROCESS_APPROVED", db.AddProcess(2, "tool.exe", "200", 2000))
        Assert.Equal(0L, FreshDatabase.Scalar("SELECT APPROVED FROM PROCESS_APPROVED WHERE Name = 'tool.exe'"))
    End Sub

    <Fact>
    Public Sub ADateFilterBecomesEpochSeconds()
        Dim moment As String = "01/02/2026 10:30:00"
        Assert.Equal("ComputerName = 'PC-1' AND OS.Date = '" & ManagementDate.DateTimeToEpoch(CDate(moment)) & "'",
                     ManagementDate.ConvertDateFilter("ComputerName = 'PC-1' AND Date = '" & moment & "'", "OS"))
        ' A day alone becomes the range of its seconds.
        Dim first As Integer = ManagementDate.DateTimeToEpoch(CDate("01/02/2026 00:00:00"))
        Dim last As Integer = ManagementDate.DateTimeToEpoch(CDate("01/02/2026 23:59:59"))
        Assert.Equal(" ( Date  >= " & first & " AND  Date  < " & last & " ) ", ManagementDate.ConvertDateFilter("Date = '01/02/2026'"))
        Assert.Equal("ComputerName = 'PC-1' AND ( USER.Date >= " & first & " AND  USER.Date < " & last & " ) ",
                     ManagementDate.ConvertDateFilter("ComputerName = 'PC-1' AND Date = '01/02/2026'", "USER"))
        Assert.Equal("ComputerName = 'PC-1'", ManagementDate.ConvertDateFilter("ComputerName = 'PC-1'"))
    End Sub

End Class
