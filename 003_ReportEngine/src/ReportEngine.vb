' Command-line entry point that writes a PDF report to the path given as the first argument,
' choosing the report by the second argument. Main gets the shared Database instance, then for the
' OS, Computers and Users reports first copies the matching database rows into a module-level list
' and only then calls the matching Report method. New and Removed call docToPDF_PrintReport with
' "0" or "1" and fill no list. Any other report type only prints an error.
Imports PdfSharpCore
Imports PdfSharpCore.Drawing
Imports PdfSharpCore.Fonts
Imports PdfSharpCore.Pdf
Imports MigraDocCore.DocumentObjectModel
Imports MigraDocCore.Rendering
Imports CommonLibrary
Imports System.Xml.Serialization
Module ReportEngine

    'Comando:"C:\dranoRel\bin\ReportEngine.exe" C:\Temp\x123.pdf OS
    'Comando:"C:\dranoRel\bin\ReportEngine.exe" C:\Temp\x123.pdf Computers
    'Comando:"C:\dranoRel\bin\ReportEngine.exe" C:\Temp\x123.pdf New
    'Comando:"C:\dranoRel\bin\ReportEngine.exe" C:\Temp\x123.pdf Removed
    Public db As Database
    Public computer As String = ""
    Public os As String = ""
    Public process_filter As String = ""
    Public software As String = ""
    Public Reportsoftware As String = ""
    Public Reportprocess As String = ""
    Public ReportPCsoftware As String = ""
    Public user As String = ""
    '************************************************************************************************
    Public PopulatedUsers As New List(Of CommonLibrary.PCData.User)()
    Public PopulatedOS As New List(Of CommonLibrary.PCData.OperatingSystem)()
    Public PopulatedSoftwares As New List(Of CommonLibrary.PCData.Software)()
    Public PopulatedProcess As New List(Of CommonLibrary.PCData.Process)()
    Public PopulatedComputers As New List(Of CommonLibrary.PCData.Computer)()
    '************************************************************************************************
    Sub Main(ByVal arg As String())

        Dim FileName As String = ""
        Dim Report_Type As String = ""
        Dim rep As New Report(), T As Integer
        Console.WriteLine()
        ' Arguments after the second are ignored. Missing ones stay empty, so with only a file
        ' name the empty type matches no report and the error is printed.
        For T = 0 To arg.Length - 1
            If T = 0 Then
                FileName = arg(T)
            End If
            If T = 1 Then
                Report_Type = arg(T)
            End If
        Next
        ' This must run before PopulatingOS, PopulatingSoftware, PopulatingProcess or
        ' PopulatingUser, which all read the module-level db.
        db = Database.GetInstance()
        If Report_Type = "OS" Then
            PopulatingOS()
            rep.docToPDF_OS(FileName)
        End If
        If Report_Type = "Computers" Then
            PopulatingComputer()
            rep.docToPDF_Computer(FileName)
        End If
        If Report_Type = "Users" Then
            PopulatingUser()
            rep.docToPDF_User(FileName)
        End If

        If Report_Type = "New" Then
            rep.docToPDF_PrintReport(FileName, "0")
        End If
        If Report_Type = "Removed" Then
            rep.docToPDF_PrintReport(FileName, "1")
        End If

        ' Compares against the same five types handled above, so a new report type must be added
        ' here as well.
        If Report_Type <> "OS" And Report_Type <> "Computers" And Report_Type <> "New" And Report_Type <> "Removed" And Report_Type <> "Users" Then
            Console.WriteLine("Error Command " + Report_Type)
        End If
    End Sub
    '**********************************************************************************************

    Public Sub PopulatingOS()
        Dim os As CommonLibrary.PCData.OperatingSystem()
        os = db.GetOs(Nothing)
        For Each singleOS As CommonLibrary.PCData.OperatingSystem In os
            PopulatedOS.Add(singleOS)
        Next
    End Sub
    Public Sub PopulatingSoftware()
        Dim software As [Object]()
        ' Qualified with the module name because the local array hides the module-level software
        ' filter. Rows come back ordered by Monitor, descending.
        software = db.GetSoftware(ReportEngine.software, "Monitor DESC")

        ' Each returned Object is cast to Software as the loop runs.
        For Each s As CommonLibrary.PCData.Software In software
            PopulatedSoftwares.Add(s)
        Next
    End Sub
    Public Sub PopulatingProcess()
        Dim processes As CommonLibrary.PCData.Process()
        ' This local hides the module-level process_filter, so the query always gets an empty
        ' filter.
        Dim process_filter As String = ""

        processes = db.GetProcess(process_filter, 0)

        For Each singleProcess As CommonLibrary.PCData.Process In processes
            PopulatedProcess.Add(singleProcess)
        Next
    End Sub
    Public Sub PopulatingUser()

        ' Rows come back ordered by UserName.
        Dim user As CommonLibrary.PCData.User() = db.GetUser(Nothing, "UserName")
        For Each Singleuser As CommonLibrary.PCData.User In user
            PopulatedUsers.Add(Singleuser)
        Next
    End Sub
    Public Sub PopulatingComputer()
        ' This local hides the module-level db, so this routine also works before Main has set
        ' that field.
        Dim db As CommonLibrary.Database = CommonLibrary.Database.GetInstance()
        Dim Computers As CommonLibrary.PCData.Computer() = db.GetComputer(Nothing)
        Dim comp As CommonLibrary.PCData.Computer
        For Each comp In Computers
            PopulatedComputers.Add(comp)
        Next
    End Sub

End Module
