Imports CommonLibrary


Module listener

    ''' <summary>
    ''' Maps each socket connection number to a string "ComputerName&amp;epochSeconds". A new
    ''' connection starts as "TMP&amp;&lt;epoch&gt;" until esegui_queue writes the real computer
    ''' name. The epoch part is refreshed on every received clsWMI or Ping object. CheckConnected
    ''' and its timer twin drop any entry whose epoch is more than 360 seconds old.
    ''' </summary>
    Dim ConnectedClientList As IDictionary(Of Integer, String)

    Dim db As Database
    ''' <summary>
    ''' queueOBJList and queueConnectionList are parallel queues: the n-th object belongs to the
    ''' n-th connection number. For that reason both are enqueued and dequeued together under the
    ''' lock on queueOBJList.
    ''' </summary>
    Dim queueOBJList As New Queue
    Dim queueConnectionList As New Queue
    ''' <summary>
    ''' Busy flag shared by esegui_queue, Purge_Tick and Test_Port_Tick. While it is True, queue
    ''' draining and purging skip their work, and the port self-test does not run.
    ''' </summary>
    Dim db_occupato As Boolean = False

    Dim server As SocketServerWMI
    Dim port As Integer
    ''' <summary>
    ''' Timers configured in Main. aTimer checks report schedules every 60 s, bTimer runs the port
    ''' self-test every 300 s, PurgeTimer purges every 7,200,000 ms (2 h), and CheckConnectedTimer
    ''' checks liveness every 300 s. System.Timers.Timer raises Elapsed on thread-pool threads, so
    ''' these handlers can run at the same time as socket callbacks.
    ''' </summary>
    Dim aTimer As New System.Timers.Timer
    Dim bTimer As New System.Timers.Timer
    Dim PurgeTimer As New System.Timers.Timer
    Dim CheckConnectedTimer As New System.Timers.Timer()


    Private Declare Function GetConsoleWindow Lib "kernel32.dll" () As IntPtr
    Private Declare Function ShowWindow Lib "user32.dll" (ByVal hwnd As IntPtr, ByVal nCmdShow As Integer) As Integer
    ''' <summary>
    ''' nCmdShow values accepted by ShowWindow.
    ''' </summary>
    Const SW_SHOWMINNOACTIVE = 7
    Const SW_SHOWNORMAL = 1
    Const SW_HIDE = 0

    ''' <summary>
    ''' Loaded by tick the first time it is needed and then kept, so schedule rows changed in the
    ''' database afterwards are not read again while the process runs.
    ''' </summary>
    Dim ScheduleList As List(Of PCData.SCHEDULE)
    Dim config As PCData.Config

    Private Sub CheckConnected()

        ' Keys are collected here and removed after the loop, because removing inside the For Each
        ' would change the dictionary while it is being enumerated.
        Dim ConnectionBroken As New ArrayList


        For Each kvp As KeyValuePair(Of Integer, String) In ConnectedClientList
            Dim connectionNumber As Integer = kvp.Key
            Try

                Dim dataLine As String = ConnectedClientList(connectionNumber)
                Dim data() = dataLine.Split("&")
                ' The stored epoch is a string and is converted implicitly for the subtraction.
                ' Example: with a last ping at epoch 1000, the entry is dropped once now reaches
                ' 1361 (1361 - 1000 = 361 > 360); at exactly 360 it stays. A line without '&'
                ' throws on data(1), the Catch swallows it, and that entry is kept.
                If (CommonLibrary.ManagementDate.DateTimeToEpoch(Now()) - data(1)) > 360 Then
                    System.Console.WriteLine(Now() & " - ultimo ping > 360 - " & CommonLibrary.ManagementDate.DateTimeToEpoch(Now()) - data(1) & " PC -> " & data(0))

                    ConnectionBroken.Add(connectionNumber)
                    Logger.Log(Logger.ErrorLevel.HIGH_DANGERS, "list remove " & data(0))
                    System.Console.WriteLine(Now() & " - Rimosso client")

                End If
            Catch ex As Exception
            End Try


        Next

        For Each connection As Integer In ConnectionBroken
            ConnectedClientList.Remove(connection)
        Next


        ' If GetConnected throws, connected stays empty and the reconciliation below does nothing
        ' this round.
        Dim connected As New ArrayList

        Try
            connected = db.GetConnected()

        Catch ex As Exception
            Logger.Log(Logger.ErrorLevel.HIGH_DANGERS, "Error to function db.getconnected - " & ex.ToString())
        End Try

        Dim match As Boolean = False
        Dim bulk_Delete As String = ""
        ' For each computer name in the CONNECTED table, the loop looks for an in-memory entry
        ' with the same name part. Names with no match get a DELETE. Entries still named "TMP"
        ' match no real computer.
        For Each cc As Object In connected
            match = False
            For Each kvp As KeyValuePair(Of Integer, String) In ConnectedClientList
                Dim data() = kvp.Value.Split("&")
                If data(0) = cc Then
                    match = True
                End If
            Next
            If match = False Then
                Try
                    ' DELETE statements are accumulated into one string and sent in a single
                    ' FastWrite call. The name is passed through db.Escape before it is quoted.
                    bulk_Delete &= "DELETE  FROM CONNECTED WHERE ComputerName =  '" & db.Escape(cc) & "'; "
                    Logger.Log(Logger.ErrorLevel.NOTICE, "ConnectedClient Removed " & cc)
                    System.Console.WriteLine("ConnectedClient Removed " & cc)

                Catch ex As Exception


                End Try

            End If

        Next
        Try
            ' An empty string means every table row matched a live entry, so nothing is written.
            If bulk_Delete.ToString.Length > 0 Then
                db.FastWrite(bulk_Delete)
            End If
        Catch ex3 As Exception
            System.Console.WriteLine(Now() & " - Error Fast Write - " & bulk_Delete)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same expiry and CONNECTED reconciliation steps as CheckConnected, triggered by
    ''' CheckConnectedTimer every 300 s. CheckConnected itself is also called by esegui_queue before
    ''' each queued item.
    ''' </summary>
    Private Sub CheckConnectedTimer_Tick(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)

        Dim ConnectionBroken As New ArrayList


        For Each kvp As KeyValuePair(Of Integer, String) In ConnectedClientList
            Dim connectionNumber As Integer = kvp.Key
            Try

                Dim dataLine As String = ConnectedClientList(connectionNumber)
                Dim data() = dataLine.Split("&")
                If (CommonLibrary.ManagementDate.DateTimeToEpoch(Now()) - data(1)) > 360 Then
                    System.Console.WriteLine(Now() & " - ultimo ping > 360 - " & CommonLibrary.ManagementDate.DateTimeToEpoch(Now()) - data(1) & " PC -> " & data(0))

                    ConnectionBroken.Add(connectionNumber)
                    Logger.Log(Logger.ErrorLevel.HIGH_DANGERS, "list remove " & data(0))
                    System.Console.WriteLine(Now() & " - Rimosso client")

                End If
            Catch ex As Exception
            End Try


        Next

        For Each connection As Integer In ConnectionBroken
            ConnectedClientList.Remove(connection)
        Next


        Dim connected As New ArrayList

        Try
            connected = db.GetConnected()

        Catch ex As Exception
            Logger.Log(Logger.ErrorLevel.HIGH_DANGERS, "Error to function db.getconnected - " & ex.ToString())
        End Try

        Dim match As Boolean = False
        Dim bulk_Delete As String = ""
        For Each cc As Object In connected
            match = False
            For Each kvp As KeyValuePair(Of Integer, String) In ConnectedClientList
                Dim data() = kvp.Value.Split("&")
                If data(0) = cc Then
                    match = True
                End If
            Next
            If match = False Then
                Try
                    bulk_Delete &= "DELETE  FROM CONNECTED WHERE ComputerName =  '" & db.Escape(cc) & "'; "
                    Logger.Log(Logger.ErrorLevel.NOTICE, "ConnectedClient Removed " & cc)
                    System.Console.WriteLine("ConnectedClient Removed " & cc)

                Catch ex As Exception


                End Try

            End If

        Next
        Try
            If bulk_Delete.ToString.Length > 0 Then
                db.FastWrite(bulk_Delete)
            End If
        Catch ex3 As Exception
            System.Console.WriteLine(Now() & " - Error Fast Write - " & bulk_Delete)
        End Try

    End Sub

    Private Sub Purge_Tick(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)
        Try
            ' The flag stops a purge from running while esegui_queue is writing. If the database
            ' is busy, this whole purge is skipped until the next 2-hour tick.
            If db_occupato = False Then
                db_occupato = True
                If config Is Nothing = True Then
                    config = db.GetConfig()
                End If

                ' Each table is purged of data older than config.MaxDayToKeep days, then the
                ' database is vacuumed.
                db.PurgeDb(config.MaxDayToKeep, "DISK")
                db.PurgeDb(config.MaxDayToKeep, "PROCESSOR")
                db.PurgeDb(config.MaxDayToKeep, "OS")
                db.PurgeDb(config.MaxDayToKeep, "SOFTWARE_PC")
                db.PurgeDb(config.MaxDayToKeep, "USER")
                db.PurgeDb(config.MaxDayToKeep, "PROCESS")
                db.Vacum()
                db_occupato = False
                System.Console.WriteLine(Now() & " - Purge Complete")
                Logger.Log(Logger.ErrorLevel.LOW_DANGERS, "DB Purged")
            End If

        Catch ex As Exception
            ' Any exception clears the flag so queue processing is not left blocked. The logged
            ' text names a busy database whatever the actual cause was.
            db_occupato = False
            Logger.Log(Logger.ErrorLevel.HIGH_DANGERS, "DB NOT Purged by DB Busy")
        End Try
    End Sub

    ''' <summary>
    ''' Every 60 s, launches ReportEngine.exe for each schedule item whose time matches the current
    ''' clock. Matching is to the hour and minute, so an item fires only if a tick lands inside its
    ''' minute.
    ''' </summary>
    Private Sub tick(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)
        System.Console.WriteLine(Now() & " - Check schedule")

        If config Is Nothing = True Then
            config = db.GetConfig()
        End If
        If ScheduleList Is Nothing = True Then
            ScheduleList = db.Getschedule()
        End If

        Logger.Log(Logger.ErrorLevel.LOW_DANGERS, "Count Schedule list " & ScheduleList.Count)
        For Each item In ScheduleList
            Dim type As String = item.type
            ' Two long type names are shortened before being passed on; every other type is passed
            ' unchanged. Example: destination "x" with type "Softwares Report Removed" yields the
            ' arguments "x Removed".
            If type = "Softwares Report New Installed" Then
                type = "New"
            End If
            If type = "Softwares Report Removed" Then type = "Removed"

            ' Daily needs only the hour and minute to match. Weekly also compares item.day with
            ' Now.DayOfWeek (.NET numbers Sunday as 0). Monthly compares item.day with the day of
            ' the month, 1 to 31.
            If item.frequency = "Daily" Then
                If item.hour = Now.Hour And item.minute = Now.Minute Then
                    Dim app As String = "ReportEngine.exe"
                    Dim PathFile = AppDomain.CurrentDomain.BaseDirectory & app

                    Logger.Log(Logger.ErrorLevel.LOW_DANGERS, PathFile & " " & item.destination & " " & type)
                    Try
                        ' Process.Start throws if the executable cannot be started. The error is
                        ' logged and the loop goes on to the remaining items.
                        Process.Start(PathFile, item.destination & " " & type)
                    Catch ex As Exception
                        Logger.Log(Logger.ErrorLevel.HIGH_DANGERS, "File not foud " & PathFile)

                    End Try

                End If

            End If

            If item.frequency = "Weekly" Then
                If item.day = Now.DayOfWeek And item.hour = Now.Hour And item.minute = Now.Minute Then
                    Dim app As String = "ReportEngine.exe"
                    Dim PathFile = AppDomain.CurrentDomain.BaseDirectory & app
                    Logger.Log(Logger.ErrorLevel.LOW_DANGERS, PathFile)
                    Try
                        Process.Start(PathFile, item.destination & " " & type)
                    Catch ex As Exception
                        Logger.Log(Logger.ErrorLevel.HIGH_DANGERS, "File not foud " & PathFile)

                    End Try

                End If

            End If

            If item.frequency = "Monthly" Then
                If item.day = Now.Day And item.hour = Now.Hour And item.minute = Now.Minute Then
                    Dim app As String = "ReportEngine.exe"
                    Dim PathFile = AppDomain.CurrentDomain.BaseDirectory & app
                    Try
                        Process.Start(PathFile, item.destination & " " & type)
                    Catch ex As Exception
                        Logger.Log(Logger.ErrorLevel.HIGH_DANGERS, "File not foud " & PathFile)

                    End Try

                End If

            End If


        Next

    End Sub

    Sub Main()


        ' GetInstance is shared, so calling it through db works even while db is still Nothing.
        db = db.GetInstance
        config = db.GetConfig
        ' Without configuration there is no port or log setting, so the program ends here.
        If config Is Nothing = True Then
            Exit Sub

        End If
        Try
            Dim filename As String = AppDomain.CurrentDomain.BaseDirectory & "db.sqlite"
            Dim fi As New System.IO.FileInfo(filename)
        Catch ex As Exception

        End Try


        Dim Version As String
        ' UpdateDB receives the stored schema version and returns the version after upgrading. It
        ' runs before listening, so the handlers write to the upgraded schema.
        Version = db.GetDbVersion()
        Version = db.UpdateDB(Version)

        server = New SocketServerWMI
        port = config.ServerPort

        ' Listens on config.ServerPort. The three handlers below route connects, received objects
        ' and disconnects to this module.
        server.Listen(port)

        AddHandler server.OnClientConnect, AddressOf ServerClientConnected
        AddHandler server.OnObjectReceived, AddressOf ServerObjectReceived
        AddHandler server.OnClientDisconnect, AddressOf ServerClientDisconnected

        ' A ConcurrentDictionary used through IDictionary. There, Add throws ArgumentException for
        ' a key that already exists, and Remove returns False for a missing key.
        ConnectedClientList = New System.Collections.Concurrent.ConcurrentDictionary(Of Integer, String)

        Logger.SetLogLevel(config.ErrorLevel)
        Logger.SetTypeLog(config.RegistryLog)
        Logger.Log(Logger.ErrorLevel.LOW_DANGERS, "Server Started")
        System.Console.WriteLine(Now() & " - Start Listening")

        System.Console.WriteLine(Now() & " - Start Reporting Engine")

        ' AutoReset True keeps each timer firing at its interval until the process exits.
        aTimer.AutoReset = True
        aTimer.Interval = 60000
        AddHandler aTimer.Elapsed, AddressOf tick
        aTimer.Start()

        bTimer.AutoReset = True
        bTimer.Interval = 300000
        AddHandler bTimer.Elapsed, AddressOf Test_Port_Tick
        bTimer.Start()

        PurgeTimer.AutoReset = True
        PurgeTimer.Interval = 7200000
        AddHandler PurgeTimer.Elapsed, AddressOf Purge_Tick
        PurgeTimer.Start()
        CheckConnectedTimer.AutoReset = True
        CheckConnectedTimer.Interval = 300000
        AddHandler CheckConnectedTimer.Elapsed, AddressOf CheckConnectedTimer_Tick
        CheckConnectedTimer.Start()

        ' Blocks the main thread so Main does not return while the timers and socket server keep
        ' working.
        Console.Read()

    End Sub

    Sub ServerClientConnected(ByVal connectionNumber As Integer)
        ' The "TMP" placeholder keeps the new connection alive for 360 s before its first object
        ' arrives. esegui_queue later replaces it with the computer name.
        ConnectedClientList.Add(connectionNumber, "TMP" & "&" & ManagementDate.DateTimeToEpoch(Now()))
        Logger.Log(Logger.ErrorLevel.NOTICE, String.Format("Connected Client: {0}", connectionNumber))

    End Sub
    Sub ServerClientDisconnected(ByVal connectionNumber As Integer)
        Try
            ' Deletes the CONNECTED row for the name part of the entry; a connection that never
            ' sent data passes "TMP". A missing key throws KeyNotFoundException, which each Try
            ' swallows.
            db.RemoveConnected(ConnectedClientList(connectionNumber).Split("&")(0))
        Catch ex As Exception

        End Try
        Try
            Logger.Log(Logger.ErrorLevel.NOTICE, String.Format("Client disconnected: {0} {1}", connectionNumber, ConnectedClientList(connectionNumber).ToString()))
            ConnectedClientList.Remove(connectionNumber)
        Catch ex2 As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Every 300 s, tries each IPv4 address of this host (addresses containing ':' are IPv6 and are
    ''' skipped) against its own server port. It stops at the first address that answers.
    ''' </summary>
    Private Sub Test_Port_Tick(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)
        If (db_occupato = False) Then
            Dim local As Boolean = False
            Dim hostIP() As System.Net.IPAddress


            Dim flag As Boolean = False
            Dim host As System.Net.IPHostEntry
            Dim hostname As String
            host = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName)
            hostIP = host.AddressList
            For Each check_ip As System.Net.IPAddress In hostIP
                hostname = check_ip.ToString
                If hostname.Contains(":") = False Then
                    Try
                        flag = ControlloPorta(hostname, config.ServerPort)
                        If flag = True Then
                            local = flag
                            Exit For
                        End If
                    Catch ex As Exception

                    End Try
                End If
            Next

            Dim ps() As Process
            ps = Process.GetProcessesByName("ListenerZALVAVIA")
            ' Only when no address answers and exactly one process named ListenerZALVAVIA is
            ' running does it start a new copy of the executable and kill itself. If more than one
            ' instance is found, no restart happens.
            If local = False And ps.Length = 1 Then
                Logger.Log(Logger.ErrorLevel.HIGH_DANGERS, "Connection Refused. Server Restarted")
                Process.Start(AppDomain.CurrentDomain.BaseDirectory & "ListenerZALVAVIA.exe")
                Process.GetCurrentProcess().Kill()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when Connect succeeds and sending a Ping does not throw. Connect returning
    ''' False gives False. A throw from SendObject still runs Disconnect in the Finally and then
    ''' ends in the outer Catch, which returns False. The 200 ms and 2000 ms sleeps hold the timer
    ''' thread about 2.2 s per successful check.
    ''' </summary>
    Function ControlloPorta(ByVal hostname As String, ByVal portno As Integer) As Boolean
        Try
            Console.WriteLine(Now() & " - Check port " & portno & " to host " & hostname)
            Dim obj As New SocketClient()
            If Not obj.Connect(hostname, portno) Then Return False
            Try
                System.Threading.Thread.Sleep(200)
                obj.SendObject(New Ping)
                System.Threading.Thread.Sleep(2000)
            Finally
                obj.Disconnect()
            End Try


        Catch ex As Exception
            Return False


        End Try
        Return True
    End Function

    ''' <summary>
    ''' Drains the queue while holding the busy flag, calling CheckConnected before each item. If
    ''' another call is already draining, this call returns at once, and the item waits for the loop
    ''' already running, which rechecks Count on each pass.
    ''' </summary>
    Sub esegui_queue()

        If (db_occupato = False) Then
            db_occupato = True

            While queueOBJList.Count > 0
                Try

                    CheckConnected()
                    Dim oggetto As Object
                    Dim connectionNumber As Integer
                    ' one lock keeps the two queues in step
                    SyncLock queueOBJList
                        oggetto = queueOBJList.Dequeue
                        connectionNumber = queueConnectionList.Dequeue
                    End SyncLock


                    ' ServerObjectReceived enqueues only clsWMI objects, so this conversion from
                    ' Object is expected to succeed.
                    Dim myWMI As clsWMI = oggetto


                    Dim LastID As Long = 0

                    Dim pc As PCData.Computer = myWMI.GetComputer
                    Dim os As PCData.OperatingSystem = myWMI.GetOperatingSystem
                    Dim p As List(Of PCData.Process) = myWMI.GetProcessList
                    Dim s As List(Of PCData.Software) = myWMI.GetSoftwareList
                    Dim u As PCData.User = myWMI.GetUser
                    Dim d As List(Of PCData.Disk) = myWMI.GetDisk
                    Dim pro As List(Of PCData.Processor) = myWMI.GetProcessor
                    Dim TimeOfInsert As Integer = CommonLibrary.ManagementDate.DateTimeToEpoch(Now)

                    Dim bulk As String = ""
                    ' This local db shadows the module-level field; both are obtained from
                    ' Database.GetInstance.
                    Dim db As CommonLibrary.Database = CommonLibrary.Database.GetInstance

                    Dim b As Boolean = db.AddComputer(db.Escape(pc.ComputerName), db.Escape(pc.Manufacturer), db.Escape(pc.Model), db.Escape(pc.SystemType), db.Escape(pc.PhisycalMemory), TimeOfInsert)
                    ' On failure the flag is cleared and the method leaves at once. Items still
                    ' queued wait until the next received object starts draining again.
                    If b = False Then
                        db_occupato = False
                        Exit Sub
                    End If

                    ' LastID is the computer's row id and is used as the foreign key for every
                    ' insert below.
                    LastID = db.Get_Last_Id_ComputerName(pc.ComputerName)

                    db.AddOS(LastID, db.Escape(os.NameOS), db.Escape(os.BitOS), db.Escape(os.VersionOS), db.Escape(os.WindowsDir), TimeOfInsert)
                    Dim r As Int32

                    ' Considers only software not yet in the SOFTWARE table (AlreadyExist <= 0).
                    ' Within one item, Dictionary.Add throws on a repeated name/version/vendor
                    ' key, so a second identical entry is only printed and not inserted twice.
                    Dim software_duplicate As New Dictionary(Of String, String)
                    For r = 0 To s.Count - 1
                        If (db.AlreadyExist("SOFTWARE", "SoftwareName = '" & db.Escape(s(r).NomeSoftware) & "' AND SoftwareVersion = '" & db.Escape(s(r).VersioneSoftware) & "'  AND Vendor = '" & db.Escape(s(r).Vendor) & "'") <= 0) Then
                            Try
                                software_duplicate.Add("SoftwareName = '" & db.Escape(s(r).NomeSoftware) & "' AND SoftwareVersion = '" & db.Escape(s(r).VersioneSoftware) & "'  AND Vendor = '" & db.Escape(s(r).Vendor) & "'", "ok")
                                ' AddSoftware and AddProcess return SQL text that is collected in
                                ' bulk and sent in one FastWrite. AddDisk, AddProcessor, AddUser
                                ' and AddConnected are called without collecting a result.
                                bulk &= db.AddSoftware(LastID, db.Escape(s(r).NomeSoftware), db.Escape(s(r).VersioneSoftware), db.Escape(s(r).Vendor), db.Escape(s(r).RegID), TimeOfInsert)
                            Catch ex2 As Exception
                                System.Console.WriteLine("Duplicate Software - " & s(r).NomeSoftware)

                            End Try

                        End If
                    Next

                    For r = 0 To p.Count - 1
                        bulk &= db.AddProcess(LastID, db.Escape(p(r).NameProcess), db.Escape(p(r).MemoryProcess), TimeOfInsert)
                    Next

                    For Each disco As PCData.Disk In d
                        db.AddDisk(LastID, disco.Label, disco.Size, disco.Free, TimeOfInsert)
                    Next

                    For Each proces As PCData.Processor In pro
                        db.AddProcessor(LastID, proces.Id_Processor, proces.Name, proces.Availability, proces.Architecture, proces.CpuStatus, proces.CurrentClockSpeed, proces.MaxClockSpeed, proces.L2CacheSize, TimeOfInsert)
                    Next

                    db.AddUser(LastID, u.Username, u.Domain, u.DomainRole, u.IP, TimeOfInsert)
                    db.AddConnected(pc.ComputerName, u.Username, TimeOfInsert)

                    Try
                        ' The entry is removed here and added again with the computer name near
                        ' the end of the loop. If anything between the two throws, the connection
                        ' has no entry until another one is added.
                        ConnectedClientList.Remove(connectionNumber)
                    Catch ex5 As Exception

                    End Try

                    Try
                        db.FastWrite(bulk)
                    Catch ex As Exception
                        System.Console.WriteLine("Error Fastwrite")
                    End Try

                    bulk = ""
                    ' Writes the SOFTWARE_PC snapshot only if none exists for this computer with a
                    ' date from today's midnight up to now plus one day. Example: for items at
                    ' 10:00 and 15:00 on the same day, only the 10:00 item writes rows.
                    If (db.AlreadyExist("SOFTWARE_PC", "Id_Computer = '" & LastID & "' AND date >= '" & CommonLibrary.ManagementDate.DateTimeToEpoch(Date.Now.Date) & "'  AND date <= '" & CommonLibrary.ManagementDate.DateTimeToEpoch(Date.Now.AddDays(1)) & "'") = 0) Then
                        For r = 0 To s.Count - 1
                            bulk &= db.AddSoftware_PC(LastID, db.Escape(s(r).NomeSoftware), db.Escape(s(r).VersioneSoftware), db.Escape(s(r).Vendor), db.Escape(s(r).RegID), TimeOfInsert)
                        Next

                    End If
                    Try
                        db.FastWrite(bulk)
                    Catch ex As Exception
                        System.Console.WriteLine("Error Fastwrite")
                    End Try

                    ' The entry becomes "ComputerName&epoch", the form the liveness checks and the
                    ' CONNECTED reconciliation compare against.
                    ConnectedClientList.Add(connectionNumber, pc.ComputerName & "&" & CommonLibrary.ManagementDate.DateTimeToEpoch(Now()))


                Catch ex4 As Exception
                    ' The failed item has already been dequeued, so it is not retried; the loop
                    ' continues with the next one.
                    System.Console.WriteLine(Now() & " - Error Queue!!")

                End Try

            End While

            ' Reached only when the queue empties without the early exit after AddComputer.
            db_occupato = False
        End If
    End Sub

    Sub ServerObjectReceived(ByVal obj As Object, ByVal connectionNumber As Integer)
        ' clsWMI objects are queued and then processed synchronously on this callback's thread
        ' before the timestamp is refreshed. Ping objects only refresh the timestamp, and any
        ' other type is ignored.
        If TypeOf obj Is clsWMI Then
            SyncLock queueOBJList
                queueOBJList.Enqueue(obj)
                queueConnectionList.Enqueue(connectionNumber)
            End SyncLock

            esegui_queue()

            Try

                Dim dataLine As String = ConnectedClientList(connectionNumber)
                Dim data() = dataLine.Split("&")
                ' Keeps the name part (possibly just written by esegui_queue) and replaces only
                ' the epoch. A missing key throws and is swallowed.
                ConnectedClientList.Item(connectionNumber) = data(0) & "&" & CommonLibrary.ManagementDate.DateTimeToEpoch(Now())
            Catch ex As Exception

            End Try

        End If


        If TypeOf obj Is Ping Then

            Try

                Dim dataLine As String = ConnectedClientList(connectionNumber)
                Dim data() = dataLine.Split("&")
                ConnectedClientList.Item(connectionNumber) = data(0) & "&" & CommonLibrary.ManagementDate.DateTimeToEpoch(Now())
                System.Console.WriteLine(Now() & " - Updating Status connected for " & data(0))
            Catch ex As Exception

            End Try
        End If


    End Sub
    ''' <summary>
    ''' Delegate signatures matching the server callbacks handled in this module.
    ''' </summary>
    Public Delegate Sub ServerClientDisconnectedCallback(ByVal connectionNumber As Integer)
    Public Delegate Sub ServerDataReceivedCallback(ByVal data() As Byte, ByVal connectionNumber As Integer)
    Public Delegate Sub ServerObjectReceivedCallback(ByVal obj As Object, ByVal connectionNumber As Integer)

End Module
