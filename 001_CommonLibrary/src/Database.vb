Imports System.IO
Imports System.Text
Imports System.Data.SQLite
Imports System.Management
Imports CommonLibrary.PCData

''' <summary>
''' Stores and queries one SQLite inventory of scanned computers: hardware, OS, users, disks,
''' processors, processes and installed software, plus approval flags, report schedules,
''' configuration and a license value, all kept in db.sqlite beside the executable. Methods share
''' one connection reached through GetInstance. QueryReaderStart closes and reopens that connection
''' for every read, while Query runs writes on it as it stands, so a write only works while the
''' connection is open. Scan data is either written row by row (AddComputer, AddOS, AddDisk and the
''' like) or built as SQL text by AddProcess, AddSoftware and AddSoftware_PC, which FastWrite then
''' runs as one batch on its own connection. For reports, Prepare_Report rebuilds the scan-date
''' tables, and CheckStatusSoftware and GetChanges turn them into per-software lists of installed,
''' new and removed computers.
''' </summary>
Public Class Database
    ''' <summary>
    ''' Shared connection behind Query and QueryReaderStart; its state depends on which method ran
    ''' last, since reads leave it open while QueryReaderEnd, Vacum and several update methods close
    ''' it.
    ''' </summary>
    Private Connessione_ As SQLiteConnection
    ''' <summary>
    ''' Command behind the reader last returned by QueryReaderStart; QueryReaderEnd disposes it
    ''' after closing the connection.
    ''' </summary>
    Private SQLcommandQueryReader As SQLiteCommand
    ''' <summary>
    ''' Full path of the database file, set once in the constructor and used by GetConnectionString
    ''' and CreateDbIfNotExists.
    ''' </summary>
    Private Path_ As String
    Private queueList As New Queue()
    ''' <summary>
    ''' Lazily created single instance; the constructor is Protected, so other code obtains the
    ''' object through GetInstance.
    ''' </summary>
    Protected Shared instance_ As Database = Nothing
    Public Shared ProgressBarReportSoftware As Integer = 0

    ''' <summary>
    ''' The connection string has to be set before CreateDbIfNotExists runs, because that method
    ''' opens Connessione_ and issues CREATE TABLE statements through Query when the file is
    ''' missing.
    ''' </summary>
    Protected Sub New()
        Connessione_ = New SQLiteConnection
        Path_ = Application.StartupPath & "\db.sqlite"
        Connessione_.ConnectionString = GetConnectionString()
        CreateDbIfNotExists()
    End Sub
    ''' <summary>
    ''' Returns the shared instance, building it on the first call, which also creates the database
    ''' file and its tables if the file is absent.
    ''' </summary>
    Public Shared Function GetInstance() As Database
        If instance_ Is Nothing Then
            instance_ = New Database()
        End If
        Return instance_
    End Function


    ''' <summary>
    ''' Shorthand for a statement with no bound parameters; it returns the same row-count string or
    ''' Nothing as the full overload.
    ''' </summary>
    Private Function Query(query_string As String)
        Return Query(query_string, Nothing)
    End Function

    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a '...' literal in concatenated SQL,
    ''' e.g. O'Neil becomes O''Neil; a Nothing input comes back as Nothing, which VB then
    ''' concatenates as an empty string.
    ''' </summary>
    Public Function Escape(str As String) As String
        If str Is Nothing Then
            Return str
        End If
        Return str.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Runs a non-query statement on Connessione_ without opening it, so the connection must
    ''' already be open; callers either open it themselves or run after a QueryReaderStart call has
    ''' left it open. The affected row count comes back as a string, so a statement that matches
    ''' nothing returns "0", not Nothing, and callers that only test for Nothing report success. Any
    ''' exception is written to the console and becomes Nothing.
    ''' </summary>
    Public Function Query(query_string As String, parameters As SQLiteParameter()) As Object

        Try
            Dim SQLcommand As SQLiteCommand = Connessione_.CreateCommand()
            SQLcommand.CommandText = query_string

            ' Parameters are optional; SQL built by string concatenation passes Nothing here.
            If parameters IsNot Nothing Then
                SQLcommand.Parameters.AddRange(parameters)
            End If

            ' The Integer row count from ExecuteNonQuery is kept as text and becomes the success
            ' marker callers test against Nothing.
            Dim Ret As String = SQLcommand.ExecuteNonQuery()
            SQLcommand.Dispose()
            Return Ret
        Catch ex As Exception
            Console.WriteLine(Now & "- Occured ad Error: " & ex.Message)

            Return Nothing
        End Try

    End Function


    ''' <summary>
    ''' Produces "Data Source=" plus Path_ and a semicolon, followed by any extra settings; with no
    ''' extras the text simply ends in the semicolon after the file path.
    ''' </summary>
    Private Function GetConnectionString(Optional AdditionalParams As String = Nothing) As String
        Return "Data Source=" & Path_ & ";" & AdditionalParams
    End Function
    
    ''' <summary>
    ''' Opens a reader on the shared connection. If the connection is open it is closed first, then
    ''' the connection string is rebuilt, the connection reopened and the text executed, so each
    ''' call starts from a fresh open connection whatever earlier calls left behind. The connection
    ''' stays open afterwards, which the write helpers called later depend on. On any failure the
    ''' exception is logged with the query text and Nothing is returned, so a caller must check for
    ''' Nothing before calling Read.
    ''' </summary>
    Public Function QueryReaderStart(query_string As String)
        Dim ThreadHandle As Integer = 0

        Try
            Dim azione As String = ""

            Dim state As ConnectionState = Connessione_.State
            If Connessione_.State = ConnectionState.Open Then
                Connessione_.Close()
            End If
            Connessione_.ConnectionString = GetConnectionString()
            Connessione_.Open()
            SQLcommandQueryReader = Connessione_.CreateCommand
            SQLcommandQueryReader.CommandText = query_string
            Dim SQLreader1 As SQLiteDataReader

            SQLreader1 = SQLcommandQueryReader.ExecuteReader()
            Return SQLreader1
        Catch ex As Exception
            Logger.Log(Logger.ErrorLevel.LOG_WARNING, ex.ToString & query_string)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Ends a read started by QueryReaderStart by closing the shared connection and disposing its
    ''' command. It needs at least one earlier QueryReaderStart call, because before that the
    ''' command field is Nothing. Afterwards Query calls fail until something opens the connection
    ''' again.
    ''' </summary>
    Public Sub QueryReaderEnd()

        Connessione_.Close()
        SQLcommandQueryReader.Dispose()

    End Sub

    ''' <summary>
    ''' Returns computers, optionally filtered by a WHERE fragment passed first through
    ''' ManagementDate.ConvertDateFilter; an empty or blank filter returns every row. Results are
    ''' sorted by name unless the built query already contains " ORDER ". A read error shows a
    ''' message box and returns the rows read before it.
    ''' </summary>
    Public Function GetComputer(Optional ByVal where As Object = Nothing) As Computer()
        Dim query As String = "SELECT * FROM COMPUTER"
        ' where is declared Object, so this comparison and the Trim call below are late-bound; a
        ' Nothing filter skips both.
        If where <> Nothing Then
            If where.trim.Length > 0 Then
                query &= " WHERE " & ManagementDate.ConvertDateFilter(where, Nothing)
            End If
        End If
        If query.Contains(" ORDER ") = False Then
            query = query & " ORDER BY COMPUTERNAME"
        End If

        Dim PCs As New ArrayList
        Dim pc As Computer
        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)
        Try
            ' Each row maps to one Computer, with columns read by name, including the
            ' PhisycalMemory spelling the table uses.
            Do While sqlreader.Read
                pc = New Computer(sqlreader("ComputerName"), sqlreader("Manufacturer"), sqlreader("Model"), sqlreader("SystemType"), sqlreader("PhisycalMemory"), sqlreader("Date"), sqlreader("Id"))
                PCs.Add(pc)
            Loop

        Catch ex As Exception
            MsgBox("Syntax Query Error. GetComputer")
        End Try

        ' ToArray with the element type yields a typed Computer array, which is empty when nothing
        ' was read.
        Return PCs.ToArray(GetType(Computer))
    End Function

    ''' <summary>
    ''' Follows the GetComputer pattern, except that the filter is appended verbatim, with no date
    ''' conversion and no default ordering, and a failed query returns an empty array instead of a
    ''' message box.
    ''' </summary>
    Public Function GetDisk(Optional ByVal where As Object = Nothing) As Disk()
        Dim query As String = "SELECT * FROM Disk"
        If where <> Nothing Then
            If where.trim.Length > 0 Then
                query = query & " WHERE " & where
            End If
        End If

        Dim PCs As New ArrayList
        Dim pc As Disk
        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)

        If sqlreader Is Nothing Then Return PCs.ToArray(GetType(Disk))
        Do While sqlreader.Read
            ' The first Disk argument is the constant 0; only label, size, free space and date
            ' come from the row.
            pc = New Disk(0, sqlreader("Label"), sqlreader("Size"), sqlreader("Free"), sqlreader("Date"))
            PCs.Add(pc)
        Loop

        Return PCs.ToArray(GetType(Disk))
    End Function
    '   definizione processor
    Public Function GetProcessor(Optional ByVal where As Object = Nothing) As Processor()
        ' Returns processor rows; the filter is converted by ManagementDate.ConvertDateFilter with
        ' the "Process" argument, and a failed query returns an empty array.
        Dim query As String = "SELECT * FROM Processor"
        If where <> Nothing Then
            If where.trim.Length > 0 Then
                query &= " WHERE " & ManagementDate.ConvertDateFilter(where, "Process")
            End If
        End If

        Dim PCs As New ArrayList
        Dim pc As Processor
        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)

        If sqlreader Is Nothing Then Return PCs.ToArray(GetType(Processor))
        Do While sqlreader.Read
            ' Argument order must match the Processor constructor: device id, name, availability,
            ' architecture, status, current and maximum clock speed, L2 cache size, date.
            pc = New Processor(sqlreader("DeviceID"), sqlreader("Name"), sqlreader("Availability"), sqlreader("Architecture"), sqlreader("CpuStatus"), sqlreader("CurrentClockSpeed"), sqlreader("MaxClockSpeed"), sqlreader("L2CacheSize"), sqlreader("Date"))
            PCs.Add(pc)
        Loop

        Return PCs.ToArray(GetType(Processor))
    End Function



    ''' <summary>
    ''' Lists, in sorted order, the distinct computer names that have process rows, looking up each
    ''' row's name through a correlated subquery. A process row whose computer no longer exists
    ''' yields a NULL name. Converting that NULL to String throws, and the empty Catch skips it, so
    ''' such rows never reach the list. A failed query returns an empty list.
    ''' </summary>
    Public Function GetComputerProcess()

        Dim query = "SELECT  distinct (Select computername FROM computer WHERE  computer.id = process.id_computer  ) as nomepc FROM process Order By nomepc"

        Dim MsRep As New ArrayList
        Dim sqlreader As SQLite.SQLiteDataReader = QueryReaderStart(query)
        Dim list = New List(Of String)
        If sqlreader Is Nothing Then Return list

        While sqlreader.Read = True
            Try
                list.Add(sqlreader("nomepc"))
            Catch ex As Exception

            End Try

        End While

        Return list

    End Function

    ''' <summary>
    ''' Same approach as GetComputerProcess but over software_pc, so it lists the computers that
    ''' have at least one stored software record.
    ''' </summary>
    Public Function GetComputerSoftware()

        Dim query = "SELECT  distinct (Select computername FROM computer WHERE  computer.id = software_pc.id_computer ) as nomepc FROM software_pc Order By nomepc"
        Dim MsRep As New ArrayList
        Dim sqlreader As SQLite.SQLiteDataReader = QueryReaderStart(query)
        Dim list = New List(Of String)
        If sqlreader Is Nothing Then Return list

        While sqlreader.Read = True
            Try
                list.Add(sqlreader("nomepc"))
            Catch ex As Exception

            End Try

        End While

        Return list

    End Function

    ''' <summary>
    ''' Returns the distinct dates of one computer's process records in ascending order. The
    ''' computer id comes from a scalar subquery on the name, so if several COMPUTER rows share the
    ''' name, SQLite uses the first row that subquery yields. The name is escaped before being
    ''' quoted into the SQL.
    ''' </summary>
    Public Function GetDateProcess(ComputerName)

        Dim query = "SELECT  distinct date  FROM process where id_computer = (select id from computer where ComputerName = '" & Escape(ComputerName) & "' ) ORDER BY DATE "

        Dim MsRep As New ArrayList
        Dim sqlreader As SQLite.SQLiteDataReader = QueryReaderStart(query)
        Dim list = New List(Of String)
        If sqlreader Is Nothing Then Return list

        ' Each date is added as a string; a NULL fails the conversion and the empty Catch skips
        ' it.
        While sqlreader.Read = True
            Try
                list.Add(sqlreader("date"))
            Catch ex As Exception

            End Try

        End While

        Return list

    End Function

    ''' <summary>
    ''' Same as GetDateProcess but over software_pc, giving the dates on which software scans were
    ''' stored for the computer.
    ''' </summary>
    Public Function GetDateSoftware(ComputerName)


        Dim query = "SELECT  distinct date  FROM software_pc where id_computer = (select id from computer where ComputerName = '" & Escape(ComputerName) & "' ) ORDER BY DATE "
        Dim MsRep As New ArrayList
        Dim sqlreader As SQLite.SQLiteDataReader = QueryReaderStart(query)
        Dim list = New List(Of String)
        If sqlreader Is Nothing Then Return list

        While sqlreader.Read = True
            Try
                list.Add(sqlreader("date"))
            Catch ex As Exception

            End Try

        End While

        Return list

    End Function


    ''' <summary>
    ''' Reads every LICENCE row and keeps the last Value read. The installation counts as licensed
    ''' only when the digit values of that string add up to exactly 10. For example, "145" gives
    ''' 1+4+5 = 10 and so True. Val on a single character gives its digit, or 0 for a non-digit.
    ''' With no rows, the default "0" sums to 0 and the result is False.
    ''' </summary>
    Public Function GetIfIsLicensed() As Boolean

        Dim result As Boolean = False

        Dim query As String = "SELECT * FROM LICENCE "

        Dim sqlreader As SQLite.SQLiteDataReader = QueryReaderStart(query)
        Dim serialstring As String = "0"
        While sqlreader.Read = True
            serialstring = sqlreader("Value")
        End While

        Dim sum As Integer = 0
        For Each c As Char In serialstring
            sum += Val(c)
        Next

        If sum = 10 Then
            result = True
        Else
            result = False
        End If

        Return result
    End Function


    ''' <summary>
    ''' Builds a value whose digits sum to 10 and stores it in LICENCE, so GetIfIsLicensed then
    ''' returns True. The weekday number comes first, then half of ten minus it, then whatever makes
    ''' up the rest. On a Monday (1): "1", then Int(9/2) = 4 gives "14", digit sum 5, remainder 5,
    ''' stored "145". A Sunday gives "055". Returns True when the insert ran.
    ''' </summary>
    Public Function License()

        Dim toEncode As String = ""
        ' Concatenating the DayOfWeek enum appends its number, 0 for Sunday through 6 for
        ' Saturday.
        toEncode = toEncode & Now.DayOfWeek
        ' toEncode holds only the weekday digit at this point, so the subtraction turns it back
        ' into a number; Int truncates, e.g. Saturday gives Int(4/2) = 2.
        toEncode = toEncode & Int((10 - toEncode) / 2)

        Dim sum As Integer = 0
        For Each c As Char In toEncode
            sum += Val(c)
        Next

        ' The first two digits always sum to between 5 and 8 (Sunday 0+5, Saturday 6+2), so rest
        ' lies between 2 and 5 and is a single digit.
        Dim rest As Integer = 10 - sum

        toEncode = toEncode & rest

        Dim parameters As New List(Of SQLiteParameter)
        parameters.Add(New SQLiteParameter("@value", toEncode))
        ' Query does not open the connection, so this insert relies on one left open by an earlier
        ' call.
        Dim result = Query(" INSERT INTO LICENCE (Value ) " & _
                        " VALUES " & _
                        " (  @value )", parameters.ToArray)

        If result Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the three derived tables that CheckStatusSoftware reads: each computer's latest
    ''' software scan date, its second-latest date, and, for each computer and software pair, which
    ''' of those two scans contained the software. The steps must run in this order, because the
    ''' status insert joins the two date tables. Each statement runs on its own with no transaction,
    ''' so a failure returns False and leaves the earlier tables already rebuilt. The shared
    ''' connection must be open before the call.
    ''' </summary>
    Public Function Prepare_Report() As Boolean
        Dim queryText As String = ""
        Dim parameters As New List(Of SQLiteParameter)

        Try
            If Query("DELETE FROM PcLastScannedDate;") Is Nothing Then Return False
            ' Latest date per computer: a computer with software scans at 100, 200 and 300 gets
            ' 300.
            If Query("INSERT INTO PcLastScannedDate (computerid, date)" & _
                  "	SELECT id_computer, MAX(date) FROM software_pc AS tmp GROUP BY id_computer;") Is Nothing Then Return False

            If Query("DELETE FROM PcPenultimateScannedDate;") Is Nothing Then Return False
            ' Second-latest distinct date: the dates are grouped and sorted descending, and LIMIT
            ' 1, 1 skips the newest and takes the next, so the same computer gets 200; a computer
            ' with only one scan gets NULL.
            If Query("INSERT INTO PcPenultimateScannedDate (computerid, date) " & _
                   "SELECT a.id_computer, (Select b.date FROM software_pc b WHERE(b.id_computer = a.id_computer) GROUP BY b.date ORDER BY b.date DESC LIMIT 1, 1 ) as date " & _
                "FROM software_pc a GROUP BY a.id_computer;") Is Nothing Then Return False

            If Query("DELETE FROM PcSoftwareStatus;") Is Nothing Then Return False
            ' For each computer and software pair, a date column is non-NULL only when one of that
            ' pair's software_pc rows carries exactly that scan date; MAX folds the pair's rows
            ' into one. In the example, software seen at 200 but not at 300 gets lastscandate NULL
            ' and penultimatescandate 200, which CheckStatusSoftware reports as removed unless a
            ' removal approval exists.
            If Query("INSERT INTO PcSoftwareStatus (computerid, softwareid, lastscandate, penultimatescandate) " & _
                   "SELECT software_pc.id_computer, id_software, MAX(PCLastScannedDate.date), MAX(PcPenultimateScannedDate.date) " & _
                    "FROM(software_pc) LEFT JOIN PcLastScannedDate ON PcLastScannedDate.computerid = software_pc.id_computer AND PCLastScannedDate.date = software_pc.date " & _
                    "LEFT JOIN PcPenultimateScannedDate ON PcPenultimateScannedDate.computerid = software_pc.id_computer AND PcPenultimateScannedDate.date = software_pc.date " & _
                    "GROUP BY id_computer, id_software ORDER BY id_computer, id_software, software_pc.date") Is Nothing Then Return False

        Catch ex As Exception

            Return False

        End Try

        Return True
    End Function

    ''' <summary>
    ''' True when the computer has no monitored software without an approval row, ignoring names
    ''' that contain KB. The join to software_approved matches on Id_Software only, so an approval
    ''' stored for any computer counts for this one. A failed query returns False.
    ''' </summary>
    Public Function GetIfCompletlyApproved(Pc As Computer) As Boolean

        Dim result As Boolean = False

        Dim count As Integer

        Dim query As String = "SELECT  count(*) as count " & _
                                " FROM software_pc " & _
                                "LEFT JOIN software_approved ON software_pc.id_software = software_approved.id_software " & _
                                "LEFT JOIN software ON software.id = software_pc.id_software" & _
                                " WHERE software_approved.id_software IS NULL and software.SoftwareName not like '%KB%' And software.Monitor = 1 and  SOFTWARE_PC.Id_Computer = " & Pc.Id

        Dim sqlreader As SQLite.SQLiteDataReader = QueryReaderStart(query)
        If sqlreader Is Nothing Then Return False

        ' count holds the single aggregate row, read back through its alias.
        While sqlreader.Read = True
            count = sqlreader("Count")
        End While

        If count = 0 Then
            result = True
        Else
            result = False
        End If

        Return result
    End Function

    ''' <summary>
    ''' Returns each distinct software id stored in SOFTWARE_PC for the computer, as strings. The
    ''' outer join to software_approved applies no filter, so ids with and without an approval are
    ''' both returned.
    ''' </summary>
    Public Function GetSoftwareNotApproved(Id_Pc As Integer)

        Dim list = New List(Of String)

        Dim query As String = "SELECT  SOFTWARE_PC.Id_Software as id_software_approved " & _
                                " FROM  SOFTWARE_PC " & _
                                "left outer JOIN software_approved " & _
                                " ON  SOFTWARE_PC.Id_software = SOFTWARE_APPROVED.id_software" & _
                                " WHERE  SOFTWARE_PC.Id_Computer = " & Id_Pc & " group by id_software_approved  "


        Dim sqlreader As SQLite.SQLiteDataReader = QueryReaderStart(query)
        If sqlreader Is Nothing Then Return list

        While sqlreader.Read = True

            list.Add(sqlreader("id_software_approved"))

        End While

        Return list
    End Function

    ''' <summary>
    ''' Counts the rows of a table, optionally limited by a raw WHERE fragment; a Nothing or empty
    ''' fragment drops the WHERE clause. The count is read through the generated column name
    ''' count(*) and returned as a Long. A failed query shows a message box and returns 0.
    ''' </summary>
    Public Function GetCount(TABLE As String, Optional ByVal where As String = Nothing)
        Dim query As String = "SELECT COUNT(*) FROM " & TABLE & " where " & where
        If where = Nothing Then
            query = "SELECT COUNT(*) FROM " & TABLE
        End If
        Dim RowNum As Long


        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)
        Try

            Do While sqlreader.Read
                RowNum = sqlreader("count(*)")
            Loop

        Catch ex As Exception
            MsgBox("Syntax Query Error. GetCount")
        End Try
        Return RowNum
    End Function
#Region "Collegati"
    ''' <summary>
    ''' Returns the names in CONNECTED as an ArrayList of strings sorted by name; a read error ends
    ''' the loop silently and keeps the names already collected.
    ''' </summary>
    Public Function GetConnected()
        Dim curStatus As System.Data.ConnectionState = Connessione_.State
        Dim query As String = "SELECT ComputerName FROM CONNECTED"
        If query.Contains(" ORDER ") = False Then
            query = query & " ORDER BY ComputerName"
        End If
        If Connessione_.State = ConnectionState.Closed Then Connessione_.Open()
        Dim PCs As New ArrayList
        Dim pc As String
        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)

        Try
            Do While sqlreader.Read
                pc = New String(sqlreader("ComputerName"))
                PCs.Add(pc)
            Loop

        Catch ex As Exception
        End Try
        Return PCs
    End Function

    ''' <summary>
    ''' Deletes the CONNECTED entry for a name. Query returns the row count as text, so the result
    ''' is True even when the name was not present; only a failed statement gives False.
    ''' </summary>
    Public Function RemoveConnected(ComputerName) As Boolean
        Dim curStatus As System.Data.ConnectionState = Connessione_.State
        If Connessione_.State = ConnectionState.Closed Then Connessione_.Open()
        Dim result = Nothing
        result = Query("DELETE  FROM CONNECTED WHERE ComputerName =  '" & Escape(ComputerName) & "'")
        If result Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Empties the whole CONNECTED table, but only when exactly one process runs under the server
    ''' executable's name, or exactly one under its hosted variant. Otherwise nothing is deleted and
    ''' False is returned. The DELETE goes through QueryReaderStart, so success means a reader came
    ''' back, not that rows were removed.
    ''' </summary>
    Public Function PurgeConnected() As Boolean

        Dim localByName() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessesByName("ServerZALVAVIA")
        Dim rtn As Boolean
        Dim localByNameVS() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessesByName("ServerZALVAVIA.vshost")

        If localByName.Length = 1 Or localByNameVS.Length = 1 Then


            Dim query = Nothing
            query = QueryReaderStart("DELETE  FROM CONNECTED")
            ' The format string skips index 0, so the newline argument is ignored and only the
            ' time and the text are logged; the other log calls in this class use the same
            ' pattern.
            Logger.Log(Logger.ErrorLevel.LOG_INFO, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "PurgeConnected "))
            If query Is Nothing Then
                rtn = False
            Else
                rtn = True
            End If
        Else

        End If
        Return rtn
    End Function

    ''' <summary>
    ''' Adds or refreshes a CONNECTED entry keyed by computer name. AlreadyExist returns the Id of a
    ''' matching row, 0 when there is none, or 999999 when its lookup fails. Only 0 or less leads to
    ''' an insert, so a failed lookup takes the update path. The update changes only the date and
    ''' keeps the stored user name.
    ''' </summary>
    Public Function AddConnected(ComputerName, Username, DatePC) As Boolean
        Dim result = Nothing

        Dim parameters As New List(Of SQLiteParameter)
        parameters.Add(New SQLiteParameter("@ComputerName", ComputerName))
        parameters.Add(New SQLiteParameter("@Username", Username))
        ' The bound parameters serve only the insert; the update builds its SQL with Escape.
        parameters.Add(New SQLiteParameter("@DatePC", DatePC))

        Dim already As Integer
        Dim table As String = "CONNECTED"
        Dim where As String = "ComputerName = '" & Escape(ComputerName) & "'"
        already = AlreadyExist(table, where)

        If already <= 0 Then
            'le faccio  necessariamente  insert
            result = Query("INSERT INTO CONNECTED (ComputerName,  Username,  Date) " & _
                   "VALUES (@ComputerName,  @Username, @DatePC)", parameters.ToArray)
        Else
            'le faccio necessariamente update
            result = Query(" UPDATE CONNECTED " & _
                        "SET Date = '" & Escape(DatePC) & "'" & _
                        " WHERE ComputerName = '" & Escape(ComputerName) & "'")

        End If

        Logger.Log(Logger.ErrorLevel.LOG_INFO, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "AddConnected " & ComputerName))
        If result Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

#End Region


#Region "scansione"
#Region "Computer"
    ''' <summary>
    ''' Inserts a computer when its name is not yet stored; otherwise it updates manufacturer,
    ''' model, system type, memory and date on every row with that name. The 999999 that
    ''' AlreadyExist returns on a failed lookup matches neither branch, so nothing is written and
    ''' the method returns False.
    ''' </summary>
    Public Function AddComputer(ComputerName, Manufacturer, Model, SystemType, PhysicalMemory, DatePC) As Boolean
        Dim already As Integer
        Dim table As String = "COMPUTER"
        Dim where As String = "ComputerName = '" & Escape(ComputerName) & "'"
        already = AlreadyExist(table, where)
        Dim result = Nothing
        Dim parameters As New List(Of SQLiteParameter)
        parameters.Add(New SQLiteParameter("@ComputerName", ComputerName))
        parameters.Add(New SQLiteParameter("@Manufacturer", Manufacturer))
        parameters.Add(New SQLiteParameter("@Model", Model))
        parameters.Add(New SQLiteParameter("@SystemType", SystemType))
        ' The parameter name keeps the PhisycalMemory spelling of the column.
        parameters.Add(New SQLiteParameter("@PhisycalMemory", PhysicalMemory))
        parameters.Add(New SQLiteParameter("@DatePC", DatePC))

        If already <= 0 Then
            'le faccio  necessariamente  insert
            result = Query("INSERT INTO COMPUTER (ComputerName,  Manufacturer, Model, SystemType, PhisycalMemory, Date) " & _
                   "VALUES (@ComputerName,  @Manufacturer, @Model, @SystemType, @PhisycalMemory, @DatePC)", parameters.ToArray)
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "AddComputer " & ComputerName))

        End If
        ' The upper bound keeps the 999999 failure value out of this branch, so a failed lookup is
        ' never taken for an existing row.
        If already > 0 And already < 999999 Then
            ' c'è  e le faccio  necessariamente update

            result = Query(" UPDATE COMPUTER " & _
                        "SET Date = '" & Escape(DatePC) & _
                        "', Manufacturer = '" & Escape(Manufacturer) & _
                        "', Model = '" & Escape(Model) & _
                        "', SystemType = '" & Escape(SystemType) & _
                         "', PhisycalMemory = '" & Escape(PhysicalMemory) & _
                        "' " & _
                        " WHERE ComputerName = '" & Escape(ComputerName) & "'")


            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "AddComputer " & ComputerName))

        End If
        If result Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function
#End Region

#Region "Os"
    ''' <summary>
    ''' Appends one OS record for a computer and scan date. There is no duplicate check, so each
    ''' scan adds a row. It writes through Query, so the shared connection must already be open.
    ''' </summary>
    Public Function AddOS(Id_Computer, OSName, OSBit, OSVersion, WindowsDir, DatePC) As Boolean

       
        Dim parameters As New List(Of SQLiteParameter)
        parameters.Add(New SQLiteParameter("@Id_Computer", Id_Computer))
        parameters.Add(New SQLiteParameter("@OSName", OSName))
        parameters.Add(New SQLiteParameter("@OSBit", OSBit))
        parameters.Add(New SQLiteParameter("@OSVersion", OSVersion))
        parameters.Add(New SQLiteParameter("@WindowsDir", WindowsDir))
        parameters.Add(New SQLiteParameter("@DatePC", DatePC))


        Dim result = Query(" INSERT INTO OS (Id_Computer, OSName, OSBit, OSVersion, WindowsDir, Date ) " & _
                         " VALUES " & _
                         " ( @Id_Computer, @OSName, @OSBit, @OSVersion, @WindowsDir, @DatePC )", parameters.ToArray)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "AddOS " & Id_Computer & " " & OSName))
        If result Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns one OperatingSystem per computer name, by joining COMPUTER to OS and grouping by
    ''' name; for a computer with several OS rows the query does not fix which row SQLite returns.
    ''' The filter passes through ManagementDate.ConvertDateFilter with "OS". The closing
    ''' QueryReaderEnd leaves the shared connection closed.
    ''' </summary>
    Public Function GetOs(Optional ByVal where As Object = Nothing) As PCData.OperatingSystem()
        Dim query As String = "SELECT COMPUTER.ComputerName as ComputerName, COMPUTER.Id as ComputerId , OS.* FROM COMPUTER INNER JOIN OS ON OS.Id_Computer = ComputerId"
        If where <> Nothing Then
            If where.trim.Length > 0 Then
                query &= " WHERE " & ManagementDate.ConvertDateFilter(where, "OS")
            End If
        End If
        ' GROUP BY is appended after any WHERE, so a filter here cannot itself carry ORDER BY or
        ' GROUP BY text.
        query &= " GROUP BY computerName"
        Dim PCs As New ArrayList
        Dim pc As PCData.OperatingSystem
        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)
        Try
            Do While sqlreader.Read
                ' The last constructor argument is the constant -1, not a value from the row.
                pc = New PCData.OperatingSystem(sqlreader("ComputerName"), sqlreader("OSName"), sqlreader("OSVersion"), sqlreader("WindowsDir"), sqlreader("OSBit"), sqlreader("Date"), -1)
                PCs.Add(pc)
            Loop
        Catch ex As Exception
            MsgBox("Syntax Query Error. GetOS")
        End Try
        QueryReaderEnd()
        Return PCs.ToArray(GetType(PCData.OperatingSystem))
    End Function

#End Region

    ''' <summary>
    ''' Parameterized variant of AddProcess that writes immediately. The process goes into
    ''' PROCESS_APPROVED with Approved 0 the first time its name is seen anywhere, and into PROCESS
    ''' on every call. The returned flag reflects only the PROCESS insert.
    ''' </summary>
    Public Function AddProcess_old(Id_Computer, Name, Memory, DatePC) As Boolean

        Dim parameters As New List(Of SQLiteParameter)
        parameters.Add(New SQLiteParameter("@Id_Computer", Id_Computer))
        parameters.Add(New SQLiteParameter("@Name", Name))
        parameters.Add(New SQLiteParameter("@Memory", Memory))
        parameters.Add(New SQLiteParameter("@DatePC", DatePC))

        Dim result
        If IsNewProcess(Name) Then

            result = Query(" INSERT INTO PROCESS_APPROVED (Id_Computer, Name, Memory, Date, Approved ) " & _
                         " VALUES " & _
                         " ( @Id_Computer, @Name, @Memory, @DatePC, 0 )", _
                         parameters.ToArray)

        End If
        result = Query(" INSERT INTO PROCESS (Id_Computer, Name, Memory, Date ) " & _
                    " VALUES " & _
                    " ( @Id_Computer, @Name, @Memory, @DatePC )", _
                    parameters.ToArray)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "AddProcess " & Id_Computer & " - " & Name))

        If result Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns SQL text instead of running it: one or two INSERT statements, each ending in a
    ''' semicolon, meant to be joined with others and run through FastWrite. IsNewProcess reads the
    ''' database while the text is built, so text built but not yet written is not seen by later
    ''' calls for the same name. Values are escaped and quoted; the INTEGER columns turn numeric
    ''' text back into numbers through SQLite type affinity.
    ''' </summary>
    Function AddProcess(Id_Computer, Name, Memory, DatePC) As String

        Dim Query_ As String = ""

        If IsNewProcess(Name) Then
            Query_ = Query_ & " INSERT INTO PROCESS_APPROVED (Id_Computer, Name, Memory, Date, Approved ) VALUES  ( '" & Escape(Id_Computer) & "', '" & Escape(Name) & "', '" & Escape(Memory) & "', '" & Escape(DatePC) & "', 0 ) ; "
        End If
        Query_ = Query_ & " INSERT INTO PROCESS (Id_Computer, Name, Memory, Date ) VALUES  ( '" & Escape(Id_Computer) & "', '" & Escape(Name) & "', '" & Escape(Memory) & "', '" & Escape(DatePC) & "' ) ; "

        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "AddProcess " & Id_Computer & " - " & Name))

        Return Query_

    End Function

    ''' <summary>
    ''' Returns process rows joined to their computer's name, with an optional filter converted by
    ''' ManagementDate.ConvertDateFilter and an optional row limit, where 0 or less means no limit.
    ''' The closing QueryReaderEnd leaves the shared connection closed.
    ''' </summary>
    Public Function GetProcess(Optional ByVal where As Object = Nothing, Optional ByVal limit As Object = 0) As PCData.Process()
        Dim query As String = "SELECT COMPUTER.ComputerName as ComputerName, COMPUTER.Id as ComputerId , PROCESS.* FROM COMPUTER INNER JOIN PROCESS ON PROCESS.Id_Computer = ComputerId"
        If where <> Nothing Then
            If where.trim.Length > 0 Then
                query &= " WHERE " & ManagementDate.ConvertDateFilter(where, "process")
            End If
        End If
        If limit > 0 Then
            query = query & " LIMIT " & limit
        End If
        Dim PCs As New ArrayList
        Dim pc As PCData.Process
        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)
        Try
            Do While sqlreader.Read
                pc = New PCData.Process(sqlreader("ComputerName"), sqlreader("Name"), sqlreader("Memory"), sqlreader("Date"))
                PCs.Add(pc)
            Loop

        Catch ex As Exception
            MsgBox("Syntax Query Error. GetProcess")
        End Try
        QueryReaderEnd()
        Return PCs.ToArray(GetType(PCData.Process))
    End Function

    ''' <summary>
    ''' Direct-write form of software registration. It finds or inserts the SOFTWARE row for the
    ''' name, version and vendor, reading the Id again after an insert. It then adds a SOFTWARE_PC
    ''' link for that computer and date unless one already exists. When both rows were already
    ''' present neither Query call runs, result stays Nothing, and the method returns False.
    ''' </summary>
    Public Function AddSoftware_OLD(Id_Computer, NameSoftware, VersionSoftware, Vendor, RegID, DatePC) As Boolean
        Dim result = Nothing
        Dim already As Integer
        Dim icso
        'controllo se il software esiste 
        Dim table As String = "SOFTWARE"
        result = Nothing
        Dim where As String = "SoftwareName = '" & Escape(NameSoftware) & _
                              "' and SoftwareVersion = '" & Escape(VersionSoftware) & _
                                "' and Vendor = '" & Escape(Vendor) & "'"
        already = AlreadyExist(table, where)

        Dim parameters As New List(Of SQLiteParameter)
        parameters.Add(New SQLiteParameter("@Id_Computer", Id_Computer))
        parameters.Add(New SQLiteParameter("@SoftwareName", NameSoftware))
        parameters.Add(New SQLiteParameter("@SoftwareVersion", VersionSoftware))
        parameters.Add(New SQLiteParameter("@Vendor", Vendor))
        parameters.Add(New SQLiteParameter("@RegID", RegID))
        parameters.Add(New SQLiteParameter("@DatePC", DatePC))
        parameters.Add(New SQLiteParameter("@Monitor", True))

        If already <= 0 Then
            ' aggiungilo 
            result = Query(" INSERT INTO SOFTWARE ( SoftwareName, SoftwareVersion, Vendor, Monitor,  Date) " & _
                        " VALUES " & _
                        " (  @SoftwareName,  @SoftwareVersion, @Vendor, @Monitor, @DatePC )", _
                        parameters.ToArray)

            ' The lookup is repeated after the insert so that the new autoincrement Id is the one
            ' used for the link row.
            already = AlreadyExist(table, where)
        End If



        table = "software_pc"
        ' Software Id, computer and date are compared as quoted text; SOFTWARE_PC declares
        ' Id_Software as TEXT.
        where = "Id_Software = '" & already & "'" & _
                               " AND Id_Computer = '" & Id_Computer & "'" & _
                               " AND Date = '" & DatePC & "'"

        icso = AlreadyExist(table, where)
        If icso = 0 Then
            ' lo inserisce   sotware_pc

            'costruisco query con 4 parametri :id_compuer id soft reg e date  
            parameters.Add(New SQLiteParameter("@Id_Software", already))
            result = Query(" INSERT INTO SOFTWARE_PC ( Id_Computer, Id_Software, RegID, Date) " & _
                        " VALUES " & _
                        " ( @Id_Computer, @Id_Software,  @RegID, @DatePC )", _
                        parameters.ToArray)
        End If
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "AddSoftware " & Id_Computer & " - " & NameSoftware))
        If result Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' Returns the SQL text that inserts a SOFTWARE row with Monitor 1, or an empty string when
    ''' that name, version and vendor already exist; it runs nothing itself. The text has to be
    ''' executed, for example through FastWrite, before AddSoftware_PC is called for the same
    ''' software, because that method looks up the Id in the database.
    ''' </summary>
    Public Function AddSoftware(Id_Computer, NameSoftware, VersionSoftware, Vendor, InstallLocation, DatePC) As String
        'controllo se il software esiste 
        Dim already As Integer
        Dim table As String = "SOFTWARE"
        Dim Query_ = ""
        ' The escaped values feed both the lookup and the insert text, so both use the same
        ' quoting.
        Dim NameSoftware_ = Escape(NameSoftware)
        Dim VersionSoftware_ = Escape(VersionSoftware)
        Dim Vendor_ = Escape(Vendor)

        Dim where As String = "SoftwareName = '" & NameSoftware_ & _
                              "' and SoftwareVersion = '" & VersionSoftware_ & _
                                "' and Vendor = '" & Vendor_ & "'"
        already = AlreadyExist(table, where)

        If already <= 0 Then
            ' aggiungilo 


            Query_ = Query_ & " INSERT INTO SOFTWARE ( SoftwareName, SoftwareVersion, Vendor, Monitor,  Date)  " & _
                                "VALUES  (  '" & NameSoftware_ & "',  '" & VersionSoftware_ & "', '" & _
                                Vendor_ & "', " & 1 & ", '" & _
                                Escape(DatePC) & "' ); "


        End If
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "AddSoftware " & Id_Computer & " - '" & NameSoftware & "'"))

        Return Query_

    End Function

    ''' <summary>
    ''' Returns the SQL text that links a computer to a software for one scan date, or an empty
    ''' string when that link already exists. The software Id is looked up in the database now. If
    ''' the software row is not stored yet, AlreadyExist gives 0 and the text links to Id 0, so the
    ''' SOFTWARE insert from AddSoftware has to be written first.
    ''' </summary>
    Public Function AddSoftware_PC(Id_Computer, NameSoftware, VersionSoftware, Vendor, RegID, DatePC) As String
        'controllo se il software esiste 
        Dim already As Integer
        Dim icso

        Dim table As String = "SOFTWARE"
        Dim Query_ = ""

        Dim where As String = "SoftwareName = '" & Escape(NameSoftware) & _
                              "' and SoftwareVersion = '" & Escape(VersionSoftware) & _
                                "' and Vendor = '" & Escape(Vendor) & "'"
        already = AlreadyExist(table, where)


        table = "software_pc"
        where = "Id_Software = '" & already & "'" & _
                               " AND Id_Computer = '" & Escape(Id_Computer) & "'" & _
                               " AND Date = '" & Escape(DatePC) & "'"

        ' icso is 0 only when no link was found; a failed lookup returns 999999, so no insert is
        ' built in that case either.
        icso = AlreadyExist(table, where)
        If icso = 0 Then
            ' lo inserisce   sotware_pc

            'costruisco query con 4 parametri :id_compuer id soft reg e date  
            Query_ = Query_ & " INSERT INTO SOFTWARE_PC ( Id_Computer, Id_Software, RegID, Date) " & _
                              "VALUES  ( '" & Escape(Id_Computer) & "', " & "'" & already & "', '" & Escape(RegID) & "', '" & _
                              Escape(DatePC) & "' ) ; "

        End If
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "AddSoftware " & Id_Computer & " - '" & NameSoftware & "'"))
        Return Query_
    End Function

    ''' <summary>
    ''' Returns software rows, either from SOFTWARE alone or, when the filter mentions ComputerName,
    ''' from COMPUTER joined through SOFTWARE_PC to SOFTWARE so the filter can test per-computer
    ''' columns. The filter is converted by ManagementDate.ConvertDateFilter, and an optional ORDER
    ''' BY text is appended. The same ComputerName test decides which column supplies the Software
    ''' Id while reading. QueryReaderEnd leaves the connection closed.
    ''' </summary>
    Public Function GetSoftware(Optional ByVal where = Nothing, Optional ByVal order = Nothing) As Software()
        Dim query As String
        If where Is Nothing OrElse where.ToString.Contains("ComputerName") = False Then
            query = "SELECT * FROM SOFTWARE"
        Else
            query = "SELECT COMPUTER.ComputerName as ComputerName, COMPUTER.Id as ComputerId , SOFTWARE_PC.* , SOFTWARE.* FROM COMPUTER INNER JOIN SOFTWARE_PC ON SOFTWARE_PC.Id_Computer = ComputerId INNER JOIN SOFTWARE ON SOFTWARE.Id = Id_sOFTWARE"
        End If

        If where <> Nothing Then
            If where.trim.Length > 0 Then
                query = query & " WHERE " & ManagementDate.ConvertDateFilter(where, Nothing)
            End If
        End If
        If order <> Nothing Then
            If order.trim.Length > 0 Then
                query = query & " Order BY " & order
            End If
        End If
        Dim PCs As New ArrayList
        Dim pc As Software
        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)


        Try
            Do While sqlreader.Read

                ' The joined row holds both SOFTWARE_PC.Id and SOFTWARE.Id, so the software's Id
                ' is taken from Id_Software instead of Id.
                If where IsNot Nothing AndAlso where.ToString.Contains("ComputerName") Then
                    pc = New Software(sqlreader("Id_Software"), sqlreader("SoftwareName"), sqlreader("SoftwareVersion"), sqlreader("Vendor"), sqlreader("Monitor"), sqlreader("Date"))
                Else
                    pc = New Software(sqlreader("Id"), sqlreader("SoftwareName"), sqlreader("SoftwareVersion"), sqlreader("Vendor"), sqlreader("Monitor"), sqlreader("Date"))
                End If
                PCs.Add(pc)
            Loop
        Catch ex As Exception
            MsgBox("Syntax Query Error. GetSoftware")
        End Try
        QueryReaderEnd()
        Return PCs.ToArray(GetType(Software))
    End Function
#End Region


#Region "ReportObject"
    ''' <summary>
    ''' Appends one processor row for a computer and scan date through bound parameters. There is no
    ''' duplicate check, so every scan adds rows. Name is escaped only for the log text. Returns
    ''' False when the insert fails.
    ''' </summary>
    Public Function AddProcessor(Id_Computer, DeviceID, Name, Availability, Architecture, CpuStatus, CurrentClockSpeed, MaxClockSpeed, L2CacheSize, DatePC) As Boolean

        Dim parameters As New List(Of SQLiteParameter)
        parameters.Add(New SQLiteParameter("@Id_Computer", Escape(Id_Computer)))
        parameters.Add(New SQLiteParameter("@DeviceID", Escape(DeviceID)))
        parameters.Add(New SQLiteParameter("@Availability", Escape(Availability)))
        parameters.Add(New SQLiteParameter("@Architecture", Escape(Architecture)))
        parameters.Add(New SQLiteParameter("@CpuStatus", Escape(CpuStatus)))
        parameters.Add(New SQLiteParameter("@CurrentClockSpeed", Escape(CurrentClockSpeed)))
        parameters.Add(New SQLiteParameter("@MaxClockSpeed", Escape(MaxClockSpeed)))
        parameters.Add(New SQLiteParameter("@L2CacheSize", Escape(L2CacheSize)))

        parameters.Add(New SQLiteParameter("@Name", Name))
        parameters.Add(New SQLiteParameter("@DatePc", Escape(DatePC)))

      
        Dim result = Query(" INSERT INTO PROCESSOR (Id_Computer, DeviceID, Availability, Architecture, CpuStatus, CurrentClockSpeed, MaxClockSpeed, L2CacheSize, Name, Date) " & _
                        " VALUES " & _
                        " (  @Id_Computer , @DeviceID, @Availability, @Architecture,  @CpuStatus, @CurrentClockSpeed, @MaxClockSpeed, @L2CacheSize,  @Name, @DatePc )", _
                        parameters.ToArray)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "AddProcessor " & Id_Computer & " - " & Escape(Name)))
      
        If result Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Same pattern for a disk: one row per label per scan, written through Query on the shared
    ''' connection, which must already be open.
    ''' </summary>
    Public Function AddDisk(Id_Computer, Label, Size, Free, DatePC) As Boolean

        Dim parameters As New List(Of SQLiteParameter)
        parameters.Add(New SQLiteParameter("@Id_Computer", Escape(Id_Computer)))
        parameters.Add(New SQLiteParameter("@Label", Label))
        parameters.Add(New SQLiteParameter("@Size", Escape(Size)))
        parameters.Add(New SQLiteParameter("@Free", Escape(Free)))
        parameters.Add(New SQLiteParameter("@DatePc", Escape(DatePC)))

        Dim result = Query(" INSERT INTO DISK (Id_Computer, Label, Size, Free, Date) " & _
                        " VALUES " & _
                        " (  @Id_Computer , @Label, @Size, @Free, @DatePc )", _
                        parameters.ToArray)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "AddDisk " & Id_Computer & " - " & Escape(Label)))
        If result Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Same pattern for a user record: computer, user name, domain, domain role, IP address and
    ''' scan date, one row per call.
    ''' </summary>
    Public Function AddUser(Id_Computer, UserName, Domain, DomainRole, IP, DatePC) As Boolean

        Dim parameters As New List(Of SQLiteParameter)
        parameters.Add(New SQLiteParameter("@Id_Computer", Escape(Id_Computer)))
        parameters.Add(New SQLiteParameter("@UserName", UserName))
        parameters.Add(New SQLiteParameter("@Domain", Escape(Domain)))
        parameters.Add(New SQLiteParameter("@DomainRole", Escape(DomainRole)))
        parameters.Add(New SQLiteParameter("@IP", Escape(IP)))
        parameters.Add(New SQLiteParameter("@DatePc", Escape(DatePC)))
        Dim result = Query(" INSERT INTO USER (Id_Computer, UserName, Domain, DomainRole, IP, Date) " & _
                         " VALUES " & _
                         " (  @Id_Computer , @UserName, @Domain, @DomainRole,  @IP, @DatePc )", _
                         parameters.ToArray)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "AddUser " & Id_Computer & " - " & Escape(UserName)))
        If result Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns user rows joined to their computer's name. An optional filter is converted by
    ''' ManagementDate.ConvertDateFilter with "USER", and an optional GROUP BY text can be added,
    ''' e.g. ComputerName for one row per computer. QueryReaderEnd leaves the connection closed.
    ''' </summary>
    Public Function GetUser(Optional ByVal where = Nothing, Optional ByVal GroupBY = Nothing) As User()
        Dim query As String = "SELECT COMPUTER.ComputerName as ComputerName, COMPUTER.Id as ComputerId , USER.* FROM COMPUTER  JOIN USER ON USER.Id_Computer = ComputerId"
        If where <> Nothing Then
            If where.trim.Length > 0 Then
                query &= " WHERE " & ManagementDate.ConvertDateFilter(where, "USER")
            End If
        End If
        If GroupBY <> Nothing Then
            If GroupBY.trim.Length > 0 Then
                query = query & " GROUP BY " & GroupBY
            End If
        End If

        Dim PCs As New ArrayList
        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)
        Dim pc As User
        Try
            Do While sqlreader.Read
                pc = New User(sqlreader("ComputerName"), sqlreader("UserName"), sqlreader("Domain"), sqlreader("DomainRole"), sqlreader("IP"), sqlreader("Date"))
                PCs.Add(pc)
            Loop

        Catch ex As Exception
            MsgBox("Syntax Query Error. GetUser")
        End Try
        QueryReaderEnd()
        Return PCs.ToArray(GetType(User))
    End Function
#End Region


    ''' <summary>
    ''' Prepares storage at startup. It makes sure a Logs folder exists beside the executable. When
    ''' the database file is missing, it opens the connection, which makes SQLite create the file,
    ''' then creates every table and stores a default CONFIG row. An existing file is left as it is;
    ''' the upgrade steps for existing files live in UpdateDB.
    ''' </summary>
    Protected Sub CreateDbIfNotExists()
        ' Check Directory Logs
        Directory.CreateDirectory(Application.StartupPath & "\Logs\")

        ' Check Database file presence
        Dim infos As New FileInfo(Path_)
        If infos.Exists = False Then
            ' Query does not open the connection, so it is opened here before the CREATE
            ' statements.
            Connessione_.Open()
            Query("CREATE  TABLE COMPUTER (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , ComputerName TEXT, Manufacturer TEXT, Model TEXT, SystemType TEXT, PhisycalMemory INTEGER, Date DOUBLE)")
            Query("CREATE  TABLE PROCESS (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , Id_Computer INTEGER, Name TEXT, Memory INTEGER, Date DOUBLE)")
            Query("CREATE  TABLE OS (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , Id_Computer INTEGER, OSName TEXT, OSVersion TEXT,  WindowsDir TEXT, OSBit TEXT, Date DOUBLE)")
            ' The UNIQUE constraint on name, version and vendor makes a second insert of the same
            ' software fail, which Query turns into Nothing.
            Query("CREATE  TABLE SOFTWARE (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , SoftwareName TEXT, SoftwareVersion TEXT, Vendor TEXT, Monitor INTEGER, Date DOUBLE, CONSTRAINT software_name_version_vendor UNIQUE(SoftwareName, SoftwareVersion, Vendor) )")
            Query("CREATE  TABLE SOFTWARE_PC (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , Id_Computer INTEGER, Id_Software TEXT, RegID TEXT, Date DOUBLE)")
            ' Id_Software is TEXT; ChangeApprovedSoftware stores a removal approval under the
            ' negated id, e.g. -12 for software 12.
            Query("CREATE  TABLE SOFTWARE_APPROVED (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , Id_Computer INTEGER, Id_Software TEXT, InstallLocation TEXT, Date DOUBLE)")
            Query("CREATE  TABLE USER (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , Id_Computer INTEGER, UserName TEXT, Domain TEXT, DomainRole TEXT, IP TEXT, Date DOUBLE)")
            Query("CREATE  TABLE PROCESS_APPROVED (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , Id_Computer INTEGER, Name TEXT, Memory INTEGER, Date DOUBLE, APPROVED INTEGER)")
            Query("CREATE  TABLE DISK (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , Id_Computer INTEGER, Label TEXT, Size INTEGER, Free INTEGER, Date DOUBLE)")
            Query("CREATE  TABLE PROCESSOR (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , Id_Computer INTEGER, DeviceID TEXT, Availability TEXT, Architecture TEXT,  CpuStatus TEXT, CurrentClockSpeed TEXT, MaxClockSpeed TEXT, L2CacheSize TEXT, Name TEXT,  Date DOUBLE)")
            Query("CREATE  TABLE LICENCE (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , Value Text)")

            Query("CREATE  TABLE CONNECTED (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , ComputerName TEXT, UserName TEXT, Date DOUBLE)")
            Query("CREATE  TABLE CONFIG (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , ServerPort Integer, MaxDayToKeep Integer, CaptureException TEXT, SmtpServer TEXT, SmtpPort Integer, SmtpUser Text, SmtpPassword TEXT, ErrorLevel INTEGER, RegistryLog TEXT, MailFrom TEXT, SSLTSL TEXT)")
            Query("CREATE  TABLE REPORT (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , Destination TEXT, TYPE TEXT, FREQUENCY TEXT, DAY INTEGER, HOUR Integer, MINUTE INTEGER)")
            ' The three tables below hold derived data only; Prepare_Report empties and refills
            ' them.
            Query("CREATE TABLE PcLastScannedDate (	ComputerId INT, Date INT );")
            Query("CREATE TABLE PcPenultimateScannedDate ( ComputerId INT, Date INT	);")
            Query("CREATE TABLE PcSoftwareStatus ( ComputerId INT, Softwareid INT,  LastScanDate INT , PenultimateScanDate INT );")
            Logger.Log(Logger.ErrorLevel.LOG_INFO, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "Creation New DB"))


            ' Default configuration in SetConfig's parameter order: server port 18888, keep 7
            ' days, capture exceptions True, no SMTP server, SMTP port 25, no user or password,
            ' error level 3, registry log True, no sender, SSLTSL True. SetConfig goes through
            ' AlreadyExist, whose QueryReaderStart reopens the connection before the insert.
            SetConfig("18888", "7", "True", "", 25, "", "", "3", "True", "", "True")
            Connessione_.Close()
        End If
    End Sub

#Region "menute    "
    ''' <summary>
    ''' Returns the highest Id among COMPUTER rows with the given name, which under AUTOINCREMENT is
    ''' the most recently inserted row, or 0 when there is none. MAX over no rows yields NULL, and
    ''' the IsDBNull test keeps that out of RowNum.
    ''' </summary>
    Public Function Get_Last_Id_ComputerName(ComputerName) As Long
        Dim query As String = "SELECT MAX(Id) FROM COMPUTER WHERE ComputerName='" & Escape(ComputerName) & "'"
        Dim RowNum As Long = 0

        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)

        Do While sqlreader.Read
            If Not IsDBNull(sqlreader("MAX(Id)")) Then RowNum = sqlreader("MAX(Id)")
        Loop
        If RowNum = Nothing Then
            RowNum = 0
        End If
        Return RowNum
    End Function
    ''' <summary>
    ''' Compacts the database file with VACUUM on the shared connection, opening it if needed and
    ''' closing it afterwards; errors are swallowed, and the return value is 0 in every case.
    ''' </summary>
    Public Function Vacum()
        Try
            Dim curStatus As System.Data.ConnectionState = Connessione_.State
            If Connessione_.State = ConnectionState.Closed Then Connessione_.Open()
            Dim SQLcommand As SQLiteCommand = Connessione_.CreateCommand()
            SQLcommand.CommandText = "vacuum"
            SQLcommand.ExecuteNonQuery()
            SQLcommand.Dispose()
            Connessione_.Close()
        Catch ex As Exception

        End Try
        Return 0
    End Function


    ''' <summary>
    ''' Returns the user name from the most recent USER row for a computer. SQLite fills the bare
    ''' Username column from the row that holds max(date), so no ORDER BY is needed. With no rows
    ''' the aggregate still returns one row of NULLs, the name becomes an empty string, and the
    ''' method returns "0".
    ''' </summary>
    Public Function Get_Last_User_Used_a_Computer(Id_Computer)
        Dim query As String = "SELECT Username, max(date) , id FROM USER WHERE Id_Computer='" & Escape(Id_Computer) & "'"
        Dim RowNum As String = ""

        Dim sqlreader As SQLiteDataReader

        sqlreader = QueryReaderStart(query)

        Do While sqlreader.Read
            RowNum = sqlreader("Username").ToString
        Loop
        If RowNum = "" Then
            RowNum = 0
        End If
        Return RowNum
    End Function


    ''' <summary>
    ''' Checks for a matching row and returns the Id of the last row read, 0 when nothing matches,
    ''' or 999999 when the query could not run. Callers treat any value above 0 as existing, and
    ''' AddComputer handles 999999 as a failure. The table name and WHERE fragment are used as
    ''' given, so callers escape the values inside the fragment themselves. A read error after some
    ''' rows keeps the last Id read.
    ''' </summary>
    Public Function AlreadyExist(who, where)
        Dim query As String = "SELECT * FROM " & who & " "
        If where <> Nothing Then
            If where.trim.Length > 0 Then
                query &= " WHERE " & where
            End If
        End If

        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)
        Dim RowNum As String = ""
        If sqlreader Is Nothing = False Then
            Try


                Do While sqlreader.Read
                    ' Each matching row overwrites RowNum, so with several matches the result is
                    ' the Id of the last row SQLite returns.
                    RowNum = sqlreader("Id").ToString
                Loop

            Catch ex As Exception
            End Try
        Else
            RowNum = 999999
        End If

        ' An empty string means no row was read, and it becomes 0 before returning.
        If RowNum = "" Then
            RowNum = 0
        End If


        Return RowNum
    End Function

#End Region

    ''' <summary>
    ''' Copies the whole database file into a new in-memory SQLite database through the backup API,
    ''' where -1 means all pages in one step, and returns that open in-memory connection. The file
    ''' connection is closed right away. The caller must close the copy, for example with
    ''' CloseConnection.
    ''' </summary>
    Public Function GetDBMemoryBackupConnection()
        Dim cs As String = GetConnectionString()
        'create the new in-memory db        
        Dim cn_bak As New SQLiteConnection("Data source=:memory:")
        cn_bak.Open()

        'create the original db connection       
        Dim cn_orig As New SQLiteConnection(cs)
        cn_orig.Open()

        'backup the original database to the new in-memory db        
        cn_orig.BackupDatabase(cn_bak, "main", "main", -1, Nothing, 0)

        'close the original db connection       
        cn_orig.Close()

        Return cn_bak
    End Function

    ''' <summary>
    ''' Closes any object that has a Close method, through late binding, and ignores errors,
    ''' including a Nothing argument.
    ''' </summary>
    Public Sub CloseConnection(cn)
        Try
            cn.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds one ReportSoftware per monitored software and fills its new, installed and removed
    ''' computer lists from CheckStatusSoftware. The status dictionary uses keys such as
    ''' 12,3,removed (software id, computer id, tag), each with the value "1". When cn is Nothing, a
    ''' new unopened connection is created; the data adapter inside CheckStatusSoftware opens and
    ''' closes it itself. where_select must not be Nothing, since its Length is read; pass an empty
    ''' string for no extra filter.
    ''' </summary>
    Public Function GetChanges(ByVal cn As SQLiteConnection, ByVal flagupd As Boolean, righe As Integer, where_select As String, ComputerList As Computer(), Optional ByVal id_softwareX As Integer = 0)

        If cn Is Nothing Then

            Dim cs As String = GetConnectionString()
            cn = New SQLiteConnection(cs)

        End If

        Dim stateApprover As New Dictionary(Of String, String)

        ' With a specific software id the status covers only that software, and it is copied key
        ' by key into stateApprover.
        If id_softwareX <> 0 And id_softwareX <> 0 Then
            Dim stateReport As Dictionary(Of String, String) = CheckStatusSoftware(cn, id_softwareX)

            For Each kvp As KeyValuePair(Of String, String) In stateReport
                Console.WriteLine(stateReport.Count)


                If stateApprover.ContainsKey(kvp.Key) = False Then
                    stateApprover.Add(kvp.Key, kvp.Value)
                End If
            Next
        End If

        ' With no software id, the status of every software and computer pair is computed in one
        ' pass.
        If id_softwareX = 0 Or id_softwareX = 0 Then
            Dim installedState As Dictionary(Of String, Integer) = CheckIfSoftwareIsInstalled()
            stateApprover = CheckStatusSoftware(cn)
        End If


        Dim sql As String
        Dim sql2 As String = Nothing
        Dim where2 As String = Nothing
        Dim where3 As String = Nothing
        Dim where4 As String = Nothing

        ' where4 narrows the query to one software id and ends in AND, so the next condition can
        ' follow it directly.
        If id_softwareX <> 0 Then

            where4 = "  SOFTWARE.id = " & id_softwareX & " AND "

        End If
        ' Without flagupd, every monitored software is listed in descending name order, then by
        ' version. With flagupd, names containing KB are left out and no ORDER BY is added.
        If flagupd = False Then

            where2 = where4 & " MONITOR = 1 group by  SOFTWARE.id, SOFTWARE.SoftwareName, SOFTWARE.SoftwareVersion "

            ' where_select comes first, joined with AND; for example, Vendor = 'X' gives WHERE
            ' Vendor = 'X' AND MONITOR = 1 group by ….
            If where_select.Length > 0 Then
                sql2 = "WHERE " & where_select & " AND " & where2
            Else
                sql2 = "WHERE " & where2

            End If


            where3 = " ORDER BY SOFTWARE.SoftwareName DESC, SOFTWARE.SoftwareVersion "
            sql2 = sql2 & where3
        End If

        If flagupd = True Then
            Dim where_p
            where_p = where4 & " SoftwareName NOT LIKE '%KB%' AND MONITOR = 1 group by  SOFTWARE.id, SOFTWARE.SoftwareName, SOFTWARE.SoftwareVersion "


            If where_select.Length > 0 Then
                sql2 = "WHERE " & where_select & " AND " & where_p
            Else
                sql2 = "WHERE " & where_p

            End If
            sql2 = sql2

        End If

        ' The GROUP BY inside sql2 keeps the result to one row per software Id.
        sql = "SELECT SOFTWARE.* from software " & sql2

        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(sql)
        Dim MsRep As New List(Of ReportSoftware)
        Dim msre As ReportSoftware
        Dim id As Integer

        Try

            While sqlreader.Read

                msre = New ReportSoftware(sqlreader("SoftwareName"), sqlreader("SoftwareVersion"), sqlreader("Vendor"))
                id = sqlreader("Id")

                ' A missing key raises KeyNotFoundException from the dictionary indexer. Each of
                ' the three checks has its own empty Catch, so an absent tag only means the
                ' computer is left out of that list.
                For Each currentPc As Computer In ComputerList
                    Try
                        If stateApprover(id & "," & currentPc.Id & ",newinstalled") = "1" Then
                            msre.NewInstallAddPC(currentPc)
                        End If
                    Catch ex As Exception

                    End Try

                    Try
                        If stateApprover(id & "," & currentPc.Id & ",installed") = "1" Then
                            msre.CurrentlyInstallAddPC(currentPc)
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If stateApprover(id & "," & currentPc.Id & ",removed") = "1" Then
                            msre.RemovedAddPC(currentPc)
                        End If
                    Catch ex As Exception

                    End Try
                Next

                MsRep.Add(msre)


            End While

        Catch ex As Exception

            ' A failure while reading ends the loop, and the reports built so far are returned.
            Console.WriteLine(ex)
        End Try

        Return MsRep

    End Function

    ''' <summary>
    ''' Returns a map from softwareId,computerId to 1 for each pair where the computer's latest
    ''' software scan contains that software. LEFT JOIN computer with no ON clause pairs every
    ''' software with every computer. The correlated subquery picks each computer's newest stored
    ''' date. It uses its own connection, which the data adapter opens and closes during Fill.
    ''' </summary>
    Public Function CheckIfSoftwareIsInstalled()
        Dim state As New Dictionary(Of String, Integer)
        Dim conn As SQLiteConnection
        Dim connString As String

        connString = GetConnectionString()
        conn = New SQLiteConnection(connString)

        Dim Dataset As New System.Data.DataSet
        Dim dataAdapter As SQLiteDataAdapter
        Dim sqlstring As New System.Text.StringBuilder

        sqlstring.Append("SELECT software.id AS id_software, computer.id AS id_computer, (")
        sqlstring.Append("       SELECT id FROM software_pc WHERE software_pc.id_software = software.id AND software_pc.id_computer = computer.id AND software_pc.date = (")
        sqlstring.Append("         SELECT date FROM software_pc AS tmp WHERE tmp.id_computer = computer.id ORDER BY date DESC LIMIT 1")
        sqlstring.Append("       )")
        sqlstring.Append("    ) IS NOT NULL AS installed FROM software ")
        sqlstring.Append("LEFT JOIN computer")
        dataAdapter = New SQLiteDataAdapter(sqlstring.ToString(), conn)
        dataAdapter.Fill(Dataset)


        ' Select with no filter returns every row of the first table.
        Dim results As DataRow() = Dataset.Tables(0).Select
        Dim currentSoftwareId As Integer = 0
        Dim currentComputerId As Integer = 0


        For Each currentRow As DataRow In results

            ' installed is the 0 or 1 result of IS NOT NULL; pairs with 0 are left out of the map.
            If currentRow("installed") = 1 Then
                currentSoftwareId = currentRow("id_software")
                currentComputerId = currentRow("id_computer")

                state.Add(currentSoftwareId & "," & currentComputerId, 1)
            End If

        Next
        conn.Close()

        Return state

    End Function


    ''' <summary>
    ''' Computes status flags per software and computer from PcSoftwareStatus and SOFTWARE_APPROVED,
    ''' so Prepare_Report must run first for current data. Keys are softwareId,computerId,tag.
    ''' installed means present in the latest scan. newinstalled means present in the latest scan
    ''' with no approval for that computer. removed means present in the second-latest scan, missing
    ''' from the latest, and without a removal approval, which is a row whose Id_Software is the
    ''' negated id. If the query fails, the exception is printed and an empty map returned.
    ''' </summary>
    Public Function CheckStatusSoftware(ByVal cn As SQLiteConnection, Optional ByVal id_softwareDaVerificare As Integer = 0)
        Dim state As New Dictionary(Of String, String)

        Dim Dataset As New System.Data.DataSet
        Dim dataAdapter As SQLiteDataAdapter
        Dim sqlstring As New System.Text.StringBuilder

        sqlstring.Append("SELECT software.id AS id_software, computer.id AS id_computer, ")
        sqlstring.Append("PcSoftwareStatus.lastscandate IS NOT NULL AS ultimo_rilevamento, ")
        sqlstring.Append("PcSoftwareStatus.penultimatescandate IS NOT NULL AS penultimo_rilevamento, ")
        sqlstring.Append("software_approved.id IS NOT NULL AS approved, ")
        sqlstring.Append("software_approved_remotion.id IS NOT NULL AS remove_approved ")
        sqlstring.Append("FROM software ")
        ' With no ON clause this join pairs every software with every computer, so each pair gets
        ' a row even when it has no data.
        sqlstring.Append("LEFT JOIN computer ")
        sqlstring.Append("LEFT JOIN software_approved ON software_approved.id_computer = computer.id AND software_approved.id_software = software.id ")
        sqlstring.Append("LEFT JOIN software_approved AS software_approved_remotion ON software_approved_remotion.id_computer = computer.id AND software_approved_remotion.id_software = -software.id ")
        sqlstring.Append("LEFT JOIN PcSoftwareStatus ON PcSoftwareStatus.computerid = computer.id AND PcSoftwareStatus.softwareid = software.id ")

        ' An optional single software id narrows the rows. GROUP BY software and computer keeps
        ' one row per pair, so Dictionary.Add below never meets a duplicate key.
        If id_softwareDaVerificare <> 0 Then sqlstring.Append("WHERE ( software.id = " & id_softwareDaVerificare & " ) ")
        sqlstring.Append("group by software.id, computer.id ")


        dataAdapter = New SQLiteDataAdapter(sqlstring.ToString(), cn)
        Try
            dataAdapter.Fill(Dataset)
        Catch ex As Exception
            Console.WriteLine(ex)
            console.writeline(sqlstring.ToString)
            Return state
        End Try


        Dim results As DataRow() = Dataset.Tables(0).Select

        Dim currentSoftwareId As Integer = 0
        Dim currentComputerId As Integer = 0


        Dim Non_penultimo_rilevamento As String = Nothing
        Dim ultimo_rilevamento As String = Nothing


        Dim approved As Integer = 0
        Dim remove_approved As Integer = 0

        For Each currentRow As DataRow In results

            currentSoftwareId = currentRow("id_software")
            currentComputerId = currentRow("id_computer")

            ' Both scan flags come back as 0 or 1 from IS NOT NULL and are held as strings; the
            ' comparisons with 1 below convert them back to numbers.
            Non_penultimo_rilevamento = currentRow("penultimo_rilevamento")
            ultimo_rilevamento = currentRow("ultimo_rilevamento")

            approved = currentRow("approved")
            remove_approved = currentRow("remove_approved")

            If ultimo_rilevamento = 1 Then
                state.Add(currentSoftwareId & "," & currentComputerId & ",installed", 1)
            End If

            ' Example: software 12 found on computer 3 in the latest scan, with no approval row,
            ' produces both 12,3,installed and 12,3,newinstalled.
            If ultimo_rilevamento = 1 And approved = 0 Then
                state.Add(currentSoftwareId & "," & currentComputerId & ",newinstalled", 1)
            End If

            ' Example: lastscandate NULL and penultimatescandate 200 mark software that
            ' disappeared between the last two scans; it is reported as removed unless the
            ' negated-id approval row exists.
            If Non_penultimo_rilevamento = 1 And ultimo_rilevamento = 0 And remove_approved = 0 Then
                state.Add(currentSoftwareId & "," & currentComputerId & ",removed", 1)

                If id_softwareDaVerificare = 335 Then
                    Console.WriteLine("dsa")
                End If
            End If

        Next
        Return state

    End Function


    ''' <summary>
    ''' Sets the MONITOR flag of one software row, turning True or False into 1 or 0. The value is
    ''' quoted, and INTEGER column affinity stores '1' as 1, so the MONITOR = 1 filters elsewhere
    ''' match it. The connection is opened if closed and closed again afterwards.
    ''' </summary>
    Public Function CangeSoftwareMonitor(id, dato)

        If Connessione_.State = ConnectionState.Closed Then Connessione_.Open()
        ' Order matters: once dato is 1, the second test compares 1 with False, which is false, so
        ' a True input stays 1.
        If dato = True Then dato = 1
        If dato = False Then dato = 0

        Dim result = Query(" UPDATE SOFTWARE" & _
                       " SET MONITOR = '" & Escape(dato) & _
                       "' WHERE SOFTWARE.Id = " & id)

        Connessione_.Close()
        If result Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function


    ''' <summary>
    ''' Sets the APPROVED flag on every PROCESS_APPROVED row with the given process name, on any
    ''' computer. It uses the same True/False to 1/0 conversion and connection handling as
    ''' CangeSoftwareMonitor.
    ''' </summary>
    Public Function CangeProcessApproved(nomeprocesso, dato)

        If Connessione_.State = ConnectionState.Closed Then Connessione_.Open()
        If dato = True Then dato = 1
        If dato = False Then dato = 0
        Dim result = Query(" UPDATE PROCESS_APPROVED SET APPROVED = '" & Escape(dato) & "' WHERE Name = '" & Escape(nomeprocesso) & "'")
        Connessione_.Close()
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "CangeProcessApproved " & nomeprocesso))
        If result Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Toggles or forces an approval row in SOFTWARE_APPROVED for a computer and software. With
    ''' Removed True the id is stored negated, so a removal approval such as -12 sits beside the
    ''' install approval 12. ForzaA "0" blocks the insert, 1 blocks the delete, and Nothing flips
    ''' the current state: no row means insert, an existing row means delete. Returns False when the
    ''' count query or the chosen write fails.
    ''' </summary>
    Public Function ChangeApprovedSoftware(ByVal id_computer, ByVal id_software, Optional ByVal ForzaA = Nothing, Optional ByVal Removed = False)
        Dim rtn = Nothing
        Dim inserted = Nothing
        Dim deleted = Nothing


        Dim pre As String
        pre = Nothing
        If Removed = True Then
            pre = "-"
        End If

        Dim queryText As String = "SELECT COUNT(*) FROM SOFTWARE_APPROVED WHERE Id_Computer = " & id_computer & " AND Id_Software = " & pre & id_software
        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(queryText)
        If sqlreader Is Nothing Then Return False

        Do While sqlreader.Read
            rtn = sqlreader("COUNT(*)")
        Loop
        QueryReaderEnd()


        ' The QueryReaderEnd call above closed the shared connection, and Query does not open it,
        ' so it is reopened here before the writes.
        Connessione_.Open()

        Try
            ' rtn holds the count. If the insert fails it becomes Nothing, which makes the next
            ' test false and the method return False.
            If rtn = 0 And ForzaA <> "0" Then

                Dim parameters As New List(Of SQLiteParameter)
                parameters.Add(New SQLiteParameter("@id_computer", id_computer))
                parameters.Add(New SQLiteParameter("@id_software", pre & id_software))
                parameters.Add(New SQLiteParameter("@InstallLocation", ""))

                parameters.Add(New SQLiteParameter("@DatePC", ManagementDate.DateTimeToEpoch(Now)))

                inserted = Query("INSERT INTO SOFTWARE_APPROVED (Id_Computer,  Id_Software, InstallLocation, Date) VALUES (@id_computer,  @id_software, @InstallLocation,  @DatePC)", parameters.ToArray)
                If inserted Is Nothing Then rtn = Nothing
                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "INSERT ApprovedSoftware " & id_computer & " " & id_software))
            End If
            ' After an insert rtn is still 0, so a single call never inserts and then deletes.
            If rtn > 0 And ForzaA <> 1 Then
                deleted = Query("DELETE FROM SOFTWARE_APPROVED WHERE Id_Computer = '" & Escape(id_computer) & "' AND id_Software = " & pre & id_software)
                If deleted Is Nothing Then rtn = Nothing
                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "DELETE ApprovedSoftware " & id_computer & " " & id_software))
            End If
        Catch ex As Exception
            MsgBox("Software Approvation Update Error")
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "ERRORE CangeApprovedSoftware " & id_computer & " " & id_software))
        End Try

        Connessione_.Close()

        If rtn Is Nothing Then

            Return False
        Else

            Return True
        End If

    End Function

    ''' <summary>
    ''' Runs a batch of SQL text, such as the text built by AddProcess, AddSoftware and
    ''' AddSoftware_PC, on its own short-lived connection after a one-second pause. Text with at
    ''' least two semicolons is wrapped in BEGIN and COMMIT so its statements run as one
    ''' transaction. For example, two INSERTs each ending in ; split into three parts and are
    ''' wrapped, while a single INSERT; splits into two and runs bare. On failure it waits half a
    ''' second and tries once more; a second failure is only written to the console.
    ''' </summary>
    Public Sub FastWrite(ByVal QUERY As String)

        Threading.Thread.Sleep(1000)

        Dim cs As String = GetConnectionString()
        Dim cn As New SQLiteConnection(cs)
        cn.Open()



        Try

            Dim cmd As SQLiteCommand = cn.CreateCommand()


            Dim querylengt = Trim(QUERY).ToString.Split(";")
            Dim scrittura As String
            If querylengt.Length > 2 Then
                scrittura = "BEGIN; "
                scrittura = scrittura & QUERY
                scrittura = scrittura & " COMMIT;"
            Else
                scrittura = QUERY
            End If

            cmd.CommandText = scrittura

            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Catch ex As Exception
            ' The retry rebuilds the same text and runs it on the same connection after a 500 ms
            ' pause.
            Threading.Thread.Sleep(500)
            Console.WriteLine("Retry Internal Fast Write")
            Try

                Dim cmd As SQLiteCommand = cn.CreateCommand()

                Dim querylengt = Trim(QUERY).ToString.Split(";")
                Dim scrittura As String
                If querylengt.Length > 2 Then
                    scrittura = "BEGIN; "
                    scrittura = scrittura & QUERY
                    scrittura = scrittura & " COMMIT;"
                Else
                    scrittura = QUERY
                End If

                cmd.CommandText = scrittura

                cmd.ExecuteNonQuery()
                cmd.Dispose()

            Catch ex2 As Exception
                Console.WriteLine("Error Internal Fast Write")
            End Try
        End Try


        cn.Close()

    End Sub

    ''' <summary>
    ''' True only when the name appears in neither PROCESS nor PROCESS_APPROVED, with both counted
    ''' in one query through a scalar subquery. If the query fails, both counts stay 0 and the name
    ''' is reported as new.
    ''' </summary>
    Public Function IsNewProcess(ByVal NomeProcesso As String) As Boolean
        Dim query As String = "SELECT count(*) as conteggio , " & _
                                "(SELECT count(*) as conteggio FROM Process_Approved where Name = '" & Escape(NomeProcesso) & "')" & _
                                " as conteggio2 FROM Process where Name = '" & Escape(NomeProcesso) & "'"


        Dim IsNew As Boolean = False
        Dim sqlreader As SQLiteDataReader = QueryReaderStart(query)
        Dim CountedRow As Integer = 0
        Dim CountedRow2 As Integer = 0
        Try
            While sqlreader.Read
                CountedRow = sqlreader("conteggio")
                CountedRow2 = sqlreader("conteggio2")
            End While

        Catch ex As Exception

        End Try
        If CountedRow = 0 And CountedRow2 = 0 Then
            IsNew = True
        End If
        Return IsNew

    End Function

    ''' <summary>
    ''' Returns process approval entries with their computer names as ReportProcess objects. The
    ''' LEFT JOIN also yields computers with no entry; their NULL Name becomes an empty string and
    ''' the row is skipped. With no order argument the list is sorted by APPROVED, so entries still
    ''' at 0 come first. A failed query returns an empty list, and a bad row is logged, shown in a
    ''' message box and skipped.
    ''' </summary>
    Public Function GetNewProcess(Optional ByVal where = Nothing, Optional ByVal order = Nothing) As List(Of ReportProcess)
        Dim query As String = "SELECT COMPUTER.id as ComputerId, COMPUTER.ComputerName as ComputerName, PROCESS_APPROVED.*  " & _
                              "FROM COMPUTER LEFT JOIN PROCESS_APPROVED ON PROCESS_APPROVED.Id_Computer = ComputerId "

        Dim NewProcessing As ReportProcess

        If where <> Nothing Then
            If where.trim.Length > 0 Then
                query = query & " WHERE " & ManagementDate.ConvertDateFilter(where, Nothing)
            End If
        End If

        If order <> Nothing Then
            If order.trim.Length > 0 Then
                query = query & " Order BY " & order
            End If

        Else

            query = query & " ORDER BY PROCESS_APPROVED.APPROVED "
        End If

        Dim PCs As New ArrayList
        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)

        Dim np As New List(Of ReportProcess)

        If sqlreader Is Nothing Then
            Return np

        Else
            Do While sqlreader.Read
                Try


                    If sqlreader("Name").ToString.Length > 0 Then


                        ' APPROVED is passed through as stored: 0 for entries added by AddProcess
                        ' or AddProcess_old, 1 once CangeProcessApproved has set it True.
                        NewProcessing = New ReportProcess(sqlreader("ComputerName"), sqlreader("Name"), sqlreader("Memory"), sqlreader("Date"), sqlreader("APPROVED"))

                        np.Add(NewProcessing)

                    End If


                Catch ex As Exception
                    Logger.Log(Logger.ErrorLevel.LOG_ERR, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, ex.ToString))
                    MsgBox(String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, ex.ToString))
                End Try

            Loop
            QueryReaderEnd()
            Return np
        End If

    End Function

    ''' <summary>
    ''' Deletes rows of the named table whose DATE, read as Unix seconds, falls before midnight UTC
    ''' of the day ProcessToKeep days ago. With ProcessToKeep 7, date('now','-7 day') yields a
    ''' date-only string, so a row from that day at 10:00 compares as later text and is kept.
    ''' Returns Query's row-count string, or Nothing on failure.
    ''' </summary>
    Public Function PurgeDb(ByVal ProcessToKeep, Table)
        If Connessione_.State = ConnectionState.Closed Then Connessione_.Open()
        Dim ris = Query("DELETE  FROM " & Table & " WHERE datetime(DATE, 'unixepoch') <(SELECT date('now','-" & ProcessToKeep & " day'))")
        If Connessione_.State = ConnectionState.Open Then Connessione_.Close()

        Logger.Log(Logger.ErrorLevel.LOG_INFO, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "Purge DB " & Table))
        Return ris

    End Function
    ''' <summary>
    ''' Deletes a computer and its rows in each per-computer table listed, keyed by the Id of the
    ''' first COMPUTER row that GetComputer returns for the name. The name must exist, because
    ''' compu(0) is read without a check. CONNECTED, which is keyed by name, and the derived status
    ''' tables are not touched. Only the result of the last DELETE, on USER, is returned.
    ''' </summary>
    Public Function EresePC(ByVal ComputerName As String)
        Dim compu() = GetComputer(" Computername = '" & Escape(ComputerName) & "'")


        Dim qq = Nothing
        If Connessione_.State = ConnectionState.Closed Then Connessione_.Open()
        qq = Query("DELETE  FROM COMPUTER WHERE Id = " & compu(0).Id)
        qq = Query("DELETE  FROM DISK WHERE Id_Computer = " & compu(0).Id)
        qq = Query("DELETE  FROM OS WHERE Id_Computer = " & compu(0).Id)
        qq = Query("DELETE  FROM PROCESS WHERE Id_Computer = " & compu(0).Id)
        qq = Query("DELETE  FROM PROCESS_APPROVED WHERE Id_Computer = " & compu(0).Id)
        qq = Query("DELETE  FROM PROCESSOR WHERE Id_Computer = " & compu(0).Id)

        qq = Query("DELETE  FROM SOFTWARE_APPROVED WHERE Id_Computer = " & compu(0).Id)
        qq = Query("DELETE  FROM SOFTWARE_PC WHERE Id_Computer = " & compu(0).Id)
        qq = Query("DELETE  FROM USER WHERE Id_Computer = " & compu(0).Id)
        If Connessione_.State = ConnectionState.Open Then Connessione_.Close()



        Logger.Log(Logger.ErrorLevel.LOG_INFO, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "Erese PC from DB - " & ComputerName))
        Return qq
    End Function

    ''' <summary>
    ''' Keeps CONFIG as a single row. AlreadyExist with the always-true 1 = 1 detects any existing
    ''' row, and an UPDATE with no WHERE then overwrites every row; otherwise a first row is
    ''' inserted. The bound parameters serve only the insert. Returns False when the chosen
    ''' statement fails.
    ''' </summary>
    Public Function SetConfig(ServerPort, MaxDayToKeep, CaptureException, SmtpServer, SmtpPort, SmtpUser, SmtpPassword, ErrorLevel, RegistryLog, MailFrom, SSLTSL) As Boolean
        Dim already As Integer
        Dim table As String = "CONFIG"
        Dim where As String = "1 = 1"
        already = AlreadyExist(table, where)
        Dim Query_ = Nothing

        Dim parameters As New List(Of SQLiteParameter)

        parameters.Add(New SQLiteParameter("@ServerPort", ServerPort))
        parameters.Add(New SQLiteParameter("@MaxDayToKeep", MaxDayToKeep))
        parameters.Add(New SQLiteParameter("@CaptureException", CaptureException))
        parameters.Add(New SQLiteParameter("@SmtpServer", SmtpServer))
        parameters.Add(New SQLiteParameter("@SmtpPort", SmtpPort))
        parameters.Add(New SQLiteParameter("@SmtpUser", SmtpUser))
        parameters.Add(New SQLiteParameter("@SmtpPassword", SmtpPassword))
        parameters.Add(New SQLiteParameter("@ErrorLevel", ErrorLevel))
        parameters.Add(New SQLiteParameter("@RegistryLog", RegistryLog))
        parameters.Add(New SQLiteParameter("@MailFrom", MailFrom))
        ' SSLTSL is turned into text, so a Boolean is stored as True or False in the TEXT column.
        parameters.Add(New SQLiteParameter("@SSLTSL", SSLTSL.ToString))

        If already <= 0 Then
            Query_ = Query("INSERT INTO CONFIG (ServerPort,  MaxDayToKeep,  CaptureException, SmtpServer, SmtpPort, SmtpUser, SmtpPassword, ErrorLevel, RegistryLog, MailFrom, SSLTSL  ) " & _
                   "VALUES                (@ServerPort, @MaxDayToKeep, @CaptureException, @SmtpServer, @SmtpPort, @SmtpUser, @SmtpPassword, @ErrorLevel, @RegistryLog, @MailFrom, @SSLTSL )", parameters.ToArray)


        Else
            Query_ = Query(" UPDATE CONFIG " & _
                     "SET ServerPort = '" & Escape(ServerPort) & _
                     "', MaxDayToKeep = '" & Escape(MaxDayToKeep) & _
                      "' , CaptureException = '" & Escape(CaptureException) & _
                      "', SmtpServer = '" & Escape(SmtpServer) & _
                      "', SmtpPort = '" & Escape(SmtpServer) & _
            "', SmtpPort = '" & Escape(SmtpPort) & _
            "', SmtpUser = '" & Escape(SmtpUser) & _
            "', SmtpPassword = '" & Escape(SmtpPassword) & _
            "', ErrorLevel = '" & Escape(ErrorLevel) & _
            "', RegistryLog = '" & Escape(RegistryLog.ToString) & _
            "', MailFrom = '" & Escape(MailFrom) & _
            "', SSLTSL = '" & Escape(SSLTSL.ToString) & _
                       "'")
        End If
        Logger.Log(Logger.ErrorLevel.LOG_INFO, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "Set New Config"))
        If Query_ Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Returns the configuration from the last CONFIG row read, or Nothing when the table is empty;
    ''' a read error shows a message box.
    ''' </summary>
    Public Function GetConfig() As Config
        Dim query As String = "SELECT * FROM CONFIG"
        If Connessione_.State = ConnectionState.Closed Then Connessione_.Open()
        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(query)
        Dim config As Config = Nothing
        Try
            Do While sqlreader.Read
                config = New Config(sqlreader("ServerPort"), sqlreader("MaxDayToKeep"), sqlreader("CaptureException"), sqlreader("SmtpServer"), sqlreader("SmtpPort"), sqlreader("SmtpUser"), sqlreader("SmtpPassword"), sqlreader("ErrorLevel"), sqlreader("RegistryLog"), sqlreader("MailFrom"), sqlreader("SSLTSL"))
            Loop

        Catch ex As Exception
            MsgBox("Syntax Query Error. GetConfig")
        End Try
        Return config
    End Function
    ''' <summary>
    ''' Deletes the schedule rows that match all six fields exactly, once AlreadyExist has confirmed
    ''' at least one exists; otherwise a message box reports it was not found and False is returned.
    ''' The numeric fields are compared as quoted text, which SQLite's INTEGER affinity lets match
    ''' the stored numbers.
    ''' </summary>
    Public Function Deleteschedule(Destination, type, frequency, day, hour, minute) As Boolean

        Dim already As Integer
        Dim table As String = "report"
        Dim where As String = " destination = '" & Escape(Destination) & "' AND type = '" & Escape(type) & "' AND frequency = '" & Escape(frequency) & "' AND day = '" & Escape(day) & "' AND hour = '" & Escape(hour) & "' AND minute ='" & Escape(minute) & "'"
        already = AlreadyExist(table, where)
        Dim Query_ = Nothing

        Dim parameters As New List(Of SQLiteParameter)

        parameters.Add(New SQLiteParameter("@destination", Destination))
        parameters.Add(New SQLiteParameter("@type", type))
        parameters.Add(New SQLiteParameter("@frequency", frequency))
        parameters.Add(New SQLiteParameter("@day", day))
        parameters.Add(New SQLiteParameter("@hour", hour))
        parameters.Add(New SQLiteParameter("@minute", minute))

        If already > 0 Then

            ' The DELETE repeats the existence check's conditions, so it removes every row that
            ' matches them.
            Query_ = Query("DELETE FROM report WHERE destination = '" & Escape(Destination) & "' AND type = '" & Escape(type) & "' AND frequency = '" & Escape(frequency) & "' AND day = '" & Escape(day) & "' AND hour = '" & Escape(hour) & "' AND minute ='" & Escape(minute) & "'")

        Else
            MsgBox("Schedule not Found")

        End If

        Logger.Log(Logger.ErrorLevel.LOG_INFO, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "Deleted Schedule"))

        If Query_ Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' A schedule is identified by destination, type and frequency. The same three values update
    ''' the day, hour and minute of the existing entry, for example moving a daily report for one
    ''' destination from 8:00 to 9:30, while a new combination inserts a row.
    ''' </summary>
    Public Function Setschedule(Destination, type, frequency, day, hour, minute) As Boolean
        Dim already As Integer
        Dim table As String = "report"
        Dim where As String = " destination = '" & Escape(Destination) & "' AND type = '" & Escape(type) & "' AND frequency = '" & Escape(frequency) & "'"
        already = AlreadyExist(table, where)
        Dim Query_ = Nothing

        Dim parameters As New List(Of SQLiteParameter)

        parameters.Add(New SQLiteParameter("@destination", Destination))
        parameters.Add(New SQLiteParameter("@type", type))
        parameters.Add(New SQLiteParameter("@frequency", frequency))
        parameters.Add(New SQLiteParameter("@day", day))
        parameters.Add(New SQLiteParameter("@hour", hour))
        parameters.Add(New SQLiteParameter("@minute", minute))

        If already <= 0 Then
            Query_ = Query("INSERT INTO report (destination,  type,  frequency, day, hour, minute ) " & _
              "VALUES             (@destination, @type, @frequency, @day, @hour, @minute)", parameters.ToArray)


        Else
            Query_ = Query("UPDATE report " & _
                     "SET destination = '" & Escape(Destination) & _
                     "', type = '" & Escape(type) & _
                      "' , frequency = '" & Escape(frequency) & _
                      "', day = '" & Escape(day) & _
                      "', hour = '" & Escape(hour) & _
            "', minute = '" & Escape(minute) & _
            "' WHERE destination = '" & Escape(Destination) & "' AND type = '" & Escape(type) & "' AND frequency = '" & Escape(frequency) & "'")

        End If
        Logger.Log(Logger.ErrorLevel.LOG_INFO, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}", System.Environment.NewLine, Date.Now, "Set New Schedule"))

        If Query_ Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns every report schedule row; a read error ends the loop silently and returns the
    ''' schedules read so far.
    ''' </summary>
    Public Function Getschedule() As List(Of SCHEDULE)

        Dim query As String = "SELECT * FROM report"

        Dim sqlreader As SQLiteDataReader
        Dim schedule_ As SCHEDULE

        sqlreader = QueryReaderStart(query)
        Dim np As New List(Of SCHEDULE)

        Try
            While sqlreader.Read()

                schedule_ = New SCHEDULE(sqlreader("destination"), sqlreader("type"), sqlreader("frequency"), sqlreader("day"), sqlreader("hour"), sqlreader("minute"))
                np.Add(schedule_)
            End While

        Catch ex As Exception

        End Try


        Return np
    End Function

    ''' <summary>
    ''' Returns an Uninstall built from the stored uninstall command (RegID) of a software on a
    ''' computer, or Nothing when no link row exists. For non-interactive use an MsiExec command is
    ''' rewritten as a quiet removal: everything up to and including msiexec.exe is cut off, a
    ''' /package or /I switch is stripped, /x is added unless /uninstall or /x remains, and /quiet
    ''' is appended. Other commands, and every command when Interactive is True, are passed on as
    ''' stored.
    ''' </summary>
    Public Function GetUninstallString(computer As Computer, ID_Software As Integer, Interactive As Boolean)
        Dim id_computer = computer.Id
        Dim OrderedWhere As String = "select * from software_pc  " & _
                                        " where id_computer = '" & id_computer & "' and Id_Software = '" & ID_Software & "' group by id_computer,id_software"


        Dim sqlreader As SQLiteDataReader
        sqlreader = QueryReaderStart(OrderedWhere)

        Dim CuInfos As Uninstall = Nothing
        Dim strRegID As String
        Dim UninstallString As String
        Dim tagliami As Integer

        Try
            While sqlreader.Read

                strRegID = sqlreader("REGID")
                If strRegID.ToString.ToLower.Contains("msiexec.exe") And Interactive = False Then
                    UninstallString = ""
                    If strRegID.ToLower.Contains("msiexec.exe") Then
                        tagliami = strRegID.ToLower.IndexOf("msiexec.exe")
                        ' 11 is the length of msiexec.exe, so the remainder starts right after it;
                        ' for example, MsiExec.exe /I{1234} leaves " /I{1234}".
                        UninstallString = strRegID.Substring(tagliami + 11)

                        ' Substring(9) removes a leading space plus /package, nine characters in
                        ' all.
                        If UninstallString.ToLower.Contains("/package") Then
                            'majority
                            UninstallString = UninstallString.Substring(9)
                        End If
                        ' Substring(3) removes the leading space and the two-character switch, so
                        ' " /I{1234}" becomes "{1234}", and the final command is "MsiExec.exe
                        ' /x{1234} /quiet ".
                        If UninstallString.ToLower.Contains("/i") Then
                            'same product
                            UninstallString = UninstallString.Substring(3)
                        End If
                    End If

                    strRegID = "MsiExec.exe "
                    If UninstallString.ToLower.Contains("/uninstall") = False And UninstallString.ToLower.Contains("/x") = False Then
                        strRegID = strRegID & " /x"
                    End If
                    strRegID = strRegID & UninstallString & " /quiet "

                End If

                CuInfos = New Uninstall(strRegID, Interactive, computer.ComputerName)

            End While
        Catch ex As Exception

        End Try
        Return CuInfos
    End Function

    ''' <summary>
    ''' Returns the schema version stored in DBVERSION. If that table is missing, the database is
    ''' taken to be version 1210: the table is created with that value and 1210 is returned.
    ''' Otherwise the last DBVersion value read is returned, or 0 if the read fails.
    ''' </summary>
    Public Function GetDbVersion() As String
        Dim version As Integer = 0
        Dim queryText As String = "SELECT count(*) as conteggio FROM sqlite_master WHERE type='table' AND name='DBVERSION';"

        Dim sqlreader As SQLite.SQLiteDataReader = QueryReaderStart(queryText)
        Dim contering As Integer = 0
        Try


            Do While sqlreader.Read
                contering = sqlreader("conteggio")
            Loop

        Catch ex As Exception

        End Try

        If contering = 0 Then

            version = 1210

            Query("CREATE  TABLE DBVERSION (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , DBVersion INTEGER)")
            Dim parameters As New List(Of SQLiteParameter)
            parameters.Add(New SQLiteParameter("@version", version))
            Dim result = Query("INSERT INTO DBVERSION (DBVersion) VALUES  (@version)", parameters.ToArray)

        Else
            queryText = "SELECT DBVersion  FROM DBVERSION "

            sqlreader = QueryReaderStart(queryText)

            Try

                Do While sqlreader.Read
                    version = sqlreader("DBVersion")
                Loop

            Catch ex As Exception

            End Try

        End If

        Return version
    End Function

    ''' <summary>
    ''' Applies upgrade steps in a loop that reads the version again after every pass, so a step
    ''' that raises the version lets a later pass apply the step for the new version. The loop runs
    ''' eleven passes, with the pass count going from 0 through 10, which caps how many steps can
    ''' chain. Only 1210 has a step here, moving to 1300; other versions pass through unchanged.
    ''' Returns the final version.
    ''' </summary>
    Public Function UpdateDB(ByVal Version)
        Dim upgradePass As Integer = 0
        Do


            If Version = 1210 Then

                ' SOFTWARE_PC is rebuilt by rename, create, copy and drop. The copy depends on the
                ' old and new tables having the same column order, because SELECT * maps columns
                ' by position.
                Query("ALTER TABLE SOFTWARE_PC RENAME TO TMP_SOFTWARE_PC;")
                Query("CREATE  TABLE SOFTWARE_PC (Id INTEGER PRIMARY KEY  AUTOINCREMENT  NOT NULL  UNIQUE , Id_Computer INTEGER, Id_Software TEXT, RegID TEXT, Date DOUBLE)")
                Query("INSERT INTO SOFTWARE_PC  SELECT * FROM TMP_SOFTWARE_PC;")
                Query("DROP TABLE TMP_SOFTWARE_PC;")
                ' Raising the stored version closes this step, so the next GetDbVersion call
                ' returns 1300 and later passes skip it.
                Query("UPDATE DBVersion  SET DBVersion=1300")

            End If

            Version = GetDbVersion()
            upgradePass += 1
        Loop While upgradePass <= 10
        Return Version
    End Function

End Class
