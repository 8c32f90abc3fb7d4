' Defines serializable, mostly read-only record classes for inventory data read from a machine
' (processor, disks, processes, operating system, computer, users, installed software), plus
' report, configuration, schedule and uninstall records. All of them derive from DbRecord, which
' carries an Id and a ReadDate. The outer PCData object groups one OperatingSystem with a process
' list and a software list. Constructors take untyped parameters, so Visual Basic converts each
' value when it is assigned to a typed field. Computer and ReportSoftware also read db.sqlite from
' the application startup folder while they are constructed. Each loads a whole table into a
' DataSet and filters the rows in memory with DataTable.Select.
Imports System.Management
Imports System.Data.SQLite
Imports System.Windows.Forms
Imports Microsoft.Win32

Public Class PCData

	''' <summary>
	''' Holds the list passed to the constructor, not a copy, so later changes the caller makes to
	''' that list show up here.
	''' </summary>
	Private ProcessList_ As List(Of Process)
	Private SoftwareList_ As List(Of Software)
	Private OperatingSystem_ As OperatingSystem

    ''' <summary>
    ''' Declared without a type, so callers receive Object and must cast it back to List(Of
    ''' Process).
    ''' </summary>
    Public ReadOnly Property ProcessList()
        Get
            Return ProcessList_
        End Get
    End Property

	''' <summary>
	''' Each argument is checked in order before anything is stored, so an object is never built
	''' half-filled. If several arguments are Nothing, the exception names the first one:
	''' OperatingSystem, then ProcessList, then SoftwareList.
	''' </summary>
	Public Sub New(OperatingSystem As OperatingSystem, ProcessList As List(Of Process), SoftwareList As List(Of Software))
		If OperatingSystem Is Nothing Then
            Throw New ArgumentNullException("OperatingSystem")
		End If
		If ProcessList Is Nothing Then
            Throw New ArgumentNullException("ProcessList")
		End If
		If SoftwareList Is Nothing Then
            Throw New ArgumentNullException("SoftwareList")
        End If

		OperatingSystem_ = OperatingSystem
		ProcessList_ = ProcessList
		SoftwareList_ = SoftwareList

	End Sub

	''' <summary>
	''' Base for every record here. Id_ and ReadDate_ are Protected so that derived constructors can
	''' fill them. Until a derived class assigns them, both stay at the Integer default of 0.
	''' </summary>
	<Serializable()>
	Public Class DbRecord

		Protected Id_ As Integer
		Protected ReadDate_ As Integer

		Public ReadOnly Property Id As Integer
			Get
				Return Id_
			End Get
		End Property

		Public ReadOnly Property ReadDate As Integer
			Get
				Return ReadDate_
			End Get
		End Property

	End Class

	''' <summary>
	''' Stores processor readings as strings. The only value it converts is the read date, which
	''' becomes an Integer timestamp.
	''' </summary>
	<Serializable()>
	Public Class Processor
		Inherits DbRecord
		Private Id_Processor_ As String = ""
		Private Availability_ As String = ""
		Private Architecture_ As String = ""
		Private CpuStatus_ As String = ""
		Private CurrentClockSpeed_ As String = ""
		Private MaxClockSpeed_ As String = ""
		Private L2CacheSize_ As String = ""
		Private Name_ As String = ""
		''' <summary>
		''' Holds the read date as an Integer. It stays 0 only if the constructor is given a value
		''' that converts to 0.
		''' </summary>
		Private datepc_ As Integer = 0

		''' <summary>
		''' Create new Processor object
		''' </summary>
		Public Sub New(Id_Processor, Name, Availability, Architecture, CpuStatus, CurrentClockSpeed, MaxClockSpeed,
					   L2CacheSize, datepc)
			Id_Processor_ = Id_Processor
			Availability_ = Availability
			Architecture_ = Architecture
			CpuStatus_ = CpuStatus
			CurrentClockSpeed_ = CurrentClockSpeed
			MaxClockSpeed_ = MaxClockSpeed
			L2CacheSize_ = L2CacheSize
			Name_ = Name
			' Accepts the date either as a DateTime, which is turned into an epoch number through
			' ManagementDate.DateTimeToEpoch, or as a value that is already numeric, such as one
			' read back from a database column.
			If (TypeOf datepc Is DateTime) Then
				datepc_ = ManagementDate.DateTimeToEpoch(datepc)
			Else
				' Assigned by implicit conversion, so a numeric string such as "1700" becomes
				' 1700, while a non-numeric value raises InvalidCastException.
				datepc_ = datepc
			End If
		End Sub

		Public ReadOnly Property Id_Processor As String
			Get
				Return Id_Processor_
			End Get
		End Property
		Public ReadOnly Property Availability As String
			Get
				Return Availability_
			End Get
		End Property
		Public ReadOnly Property Architecture As String
			Get
				Return Architecture_
			End Get
		End Property
		Public ReadOnly Property CpuStatus As String
			Get
				Return CpuStatus_
			End Get
		End Property
		Public ReadOnly Property CurrentClockSpeed As String
			Get
				Return CurrentClockSpeed_
			End Get
		End Property
		Public ReadOnly Property MaxClockSpeed As String
			Get
				Return MaxClockSpeed_
			End Get
		End Property
		Public ReadOnly Property L2CacheSize As String
			Get
				Return L2CacheSize_
			End Get
		End Property

		Public ReadOnly Property Name As String
			Get
				Return Name_
			End Get
		End Property

		''' <summary>
		''' Exposes the Integer as a String, so a stored 0 is returned as "0".
		''' </summary>
		Public ReadOnly Property Datepc As String
			Get
				Return datepc_
			End Get
		End Property

	End Class


	''' <summary>
	''' Describes one disk. Size and free space are kept as Double so that large byte counts fit.
	''' </summary>
	<Serializable()>
	Public Class Disk
		Inherits DbRecord
		Private Id_Computer_ As String
		Private Label_ As String
		Private Size_ As Double = 0
		Private Free_ As Double = 0
		Private datepc_ As Double

		''' <summary>
		''' Create new Disk object
		''' </summary>
		Public Sub New(Id_Computer, Label, Size, Free, datepc)
			Id_Computer_ = Id_Computer
			Label_ = Label
			' Database rows can hold DBNull for size or free space. Skipping those leaves the
			' field at its initial 0 instead of failing the conversion.
			If IsDBNull(Size) = False Then
				Size_ = Size
			End If
			If IsDBNull(Free) = False Then
				Free_ = Free
			End If
			If (TypeOf datepc Is DateTime) Then
				datepc_ = ManagementDate.DateTimeToEpoch(datepc)
			Else
				' CDbl accepts numbers and numeric strings. Anything else raises
				' InvalidCastException before the object is complete.
				datepc_ = CDbl(datepc)
			End If
		End Sub

		Public ReadOnly Property Id_Computer As String
			Get
				Return Id_Computer_
			End Get
		End Property

		Public ReadOnly Property Label As String
			Get
				Return Label_
			End Get
		End Property

		''' <summary>
		''' Size and Free return the Double converted to a String, so 1.5 comes back as "1.5",
		''' formatted with the current culture.
		''' </summary>
		Public ReadOnly Property Size As String
			Get
				Return Size_
			End Get
		End Property

		Public ReadOnly Property Free As String
			Get
				Return Free_
			End Get
		End Property

		Public ReadOnly Property Datepc As String
			Get
				Return datepc_
			End Get
		End Property

	End Class


	''' <summary>
	''' Describes one running process on a computer, with its memory figure and an optional read
	''' date.
	''' </summary>
	<Serializable()>
	Public Class Process
		Inherits DbRecord
		Private NameProcess_ As String
		Private MemoryProcess_ As Integer
		Private Id_Computer_ As String
		Private DateProcess_ As Integer

		''' <summary>
		''' Create new Process object
		''' </summary>
		Public Sub New(Id_Coputer, NameProcess, MemoryProcess, Optional DateProcess = -1)
			Id_Computer_ = Id_Coputer
			NameProcess_ = NameProcess
			' The field is an Integer, so a memory value beyond the Int32 range raises
			' OverflowException here.
			MemoryProcess_ = MemoryProcess
			DateProcess_ = DateProcess
		End Sub

		Public ReadOnly Property Id_Computer As String
			Get
				Return Id_Computer_
			End Get
		End Property

		Public ReadOnly Property NameProcess As String
			Get
				Return NameProcess_
			End Get
		End Property

		Public ReadOnly Property MemoryProcess As String
			Get
				Return MemoryProcess_
			End Get
		End Property

		Public ReadOnly Property DateProcess As String
			Get
				Return DateProcess_
			End Get
		End Property

	End Class


	''' <summary>
	''' Describes the operating system of one computer, with its Windows folder and bitness kept as
	''' strings.
	''' </summary>
	<Serializable()>
	Public Class OperatingSystem
		Inherits DbRecord
        Private NameOS_ As String
        Private VersionOS_ As String
        Private Id_Computer_ As String
        Private WindowsDir_ As String
		Private BitOS_ As String
		Private OPSDate_ As Integer
		''' <summary>
		''' Create new OperatingSystem object
		''' </summary>
        Public Sub New(Id_Computer, NameOS, VersionOS, WindowsDir, BitOS, Optional OPSDate = -1, Optional Id = -1)
			Id_Computer_ = Id_Computer
			NameOS_ = NameOS
			VersionOS_ = VersionOS
			WindowsDir_ = WindowsDir
			BitOS_ = BitOS
			OPSDate_ = OPSDate
        End Sub
        Public ReadOnly Property NameOS As String
            Get
                Return NameOS_
            End Get
        End Property

        Public ReadOnly Property VersionOS As String
            Get
                Return VersionOS_
            End Get
        End Property

		Public ReadOnly Property WindowsDir As String
			Get
				Return WindowsDir_
			End Get
		End Property

		Public ReadOnly Property BitOS As String
			Get
				Return BitOS_
			End Get
		End Property

		Public ReadOnly Property Id_Computer As String
			Get
				Return Id_Computer_
			End Get
		End Property

		Public ReadOnly Property OPSDate As Integer
			Get
				Return OPSDate_
			End Get
		End Property


	End Class

	''' <summary>
	''' Describes one computer. Its two constructors either take values directly or load them from
	''' the computer table by id.
	''' </summary>
	<Serializable()>
	Public Class Computer
		Inherits DbRecord
		Private ComputerName_ As String
		Private Manufacturer_ As String
		Private Model_ As String
		Private SystemType_ As String
		Private PhisycalMemory_ As String
		Private PcDate_ As Integer

		''' <summary>
		''' Create new Computer object
		''' </summary>
        Public Sub New(ComputerName, Manufacturer, Model, SystemType, PhisycalMemory, Optional PcDate = -1, Optional Id = -1)
            Id_ = Id
            ComputerName_ = ComputerName
			Manufacturer_ = Manufacturer
			Model_ = Model
            SystemType_ = SystemType
			PhisycalMemory_ = PhisycalMemory
            PcDate_ = PcDate
		End Sub

		''' <summary>
		''' Create new Computer object from database
		''' </summary>
		''' <param name="Id">computer id</param>
        Public Sub New(Id)
            Dim Connection As SQLiteConnection
            Dim Adapter As SQLiteDataAdapter
            Dim dataset As New DataSet()
            Dim connectionString As String = "Data Source=" & Application.StartupPath & "\db.sqlite;"
            'open db connection
            Connection = New SQLiteConnection(connectionString)

            ' The data adapter opens the closed connection for Fill and closes it again
            ' afterwards, so no explicit Open call is needed.
            Adapter = New SQLiteDataAdapter("SELECT * FROM computer", Connection)
            'write selected data in a dataset
            Adapter.Fill(dataset, "computer")

            ' The filter is built as text, so an Id of 5 produces "id=5". The Id must therefore be
            ' numeric for the expression to parse.
            Dim rows As DataRow() = dataset.Tables("computer").Select("id=" & Id)
            For Each row As DataRow In rows
                Id_ = row("Id")
                ComputerName_ = row("ComputerName")
                Manufacturer_ = row("Manufacturer")
                Model_ = row("Model")
                SystemType_ = row("SystemType")
                PhisycalMemory_ = row("PhisycalMemory")
                ' Reads the Date column into the Integer field through implicit conversion, like
                ' the other column reads in this loop.
                PcDate_ = row("Date")

            Next
            'close db connection
            Connection.Close()
        End Sub

        ''' <summary>
        ''' Two computers count as equal when their runtime types are identical and their
        ''' ComputerName strings match exactly; Id and the other fields are ignored. The Remove
        ''' methods of ReportSoftware rely on this, so a list removes the first entry with the same
        ''' name.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Try
                If obj Is Nothing OrElse Not Me.GetType() Is obj.GetType() Then
                    Return False
                End If

                Dim computer = DirectCast(obj, Computer)

                If ComputerName = computer.ComputerName Then
                    Return True
                Else
                    Return False
                End If

            Catch ex As Exception
                ' After the message box the function ends without a Return, so Visual Basic
                ' returns the Boolean default, False.
                MsgBox("error compare")
            End Try
        End Function

		Public ReadOnly Property ComputerName As String
			Get
				Return ComputerName_
			End Get
		End Property

		Public ReadOnly Property Manufacturer As String
			Get
				Return Manufacturer_
			End Get
		End Property

		Public ReadOnly Property Model As String
			Get
				Return Model_
			End Get
		End Property

		Public ReadOnly Property SystemType As String
			Get
				Return SystemType_
			End Get
		End Property

		Public ReadOnly Property PhisycalMemory As String
			Get
				Return PhisycalMemory_
			End Get
		End Property

        Public ReadOnly Property PcDate As Integer
            Get
                Return PcDate_
            End Get
        End Property

    End Class


	''' <summary>
	''' Describes the user signed in on a computer, with domain, role and IP address.
	''' </summary>
	<Serializable()>
	Public Class User
		Inherits DbRecord
		Private Id_Computer_ As String
		Private Domain_ As String
		Private UserName_ As String
		Private DomainRole_ As String
		Private IP_ As String
		Private DatePC_ As Integer

		''' <summary>
		''' Create new User object
		''' </summary>
		Public Sub New(Id_Computer, Username, Domain, DomainRole, IP, DatePc)
			Id_Computer_ = Id_Computer
			Domain_ = Domain
			UserName_ = Username
			DomainRole_ = DomainRole
			IP_ = IP
			DatePC_ = DatePc
		End Sub

		''' <summary>
		''' Used when no read date is known; DatePC_ then keeps its Integer default of 0.
		''' </summary>
		Public Sub New(Id_Computer, Username, Domain, DomainRole, IP)
			Id_Computer_ = Id_Computer
			Domain_ = Domain
			UserName_ = Username
			DomainRole_ = DomainRole
			IP_ = IP
		End Sub

		Public ReadOnly Property Id_Computer As String
			Get
				Return Id_Computer_
			End Get
		End Property

		Public ReadOnly Property Domain As String
			Get
				Return Domain_
			End Get
		End Property

		Public ReadOnly Property Username As String
			Get
				Return UserName_
			End Get
		End Property

		Public ReadOnly Property DomainRole As String
			Get
				Return DomainRole_
			End Get
		End Property

		Public ReadOnly Property IP As String
			Get
				Return IP_
			End Get
		End Property

		''' <summary>
		''' Returns the Integer date converted to a String, for example "0" for a record built
		''' without a date.
		''' </summary>
		Public ReadOnly Property DatePc As String
			Get
				Return DatePC_
			End Get
		End Property

	End Class


	''' <summary>
	''' Describes one installed program. The first constructor takes a database id and read date.
	''' The second takes a RegId and leaves Id_Software at 0 and DatePC empty.
	''' </summary>
	<Serializable()>
	Public Class Software
		Inherits DbRecord
		Private Id_Software_ As Integer
		Private NomeSoftware_ As String
		Private VersioneSoftware_ As String
		Private Vendor_ As String
		Private Monitor_ As Boolean
		Private RegID_ As String
		Private DatePC_ As String
		Public Sub New(Id, NomeSoftware, VersioneSoftware, Vendor, Monitor, DatePC)
			Id_Software_ = Id
			' ToString is called late-bound on each text argument, so name, version and vendor
			' must not be Nothing.
			NomeSoftware_ = NomeSoftware.ToString
			VersioneSoftware_ = VersioneSoftware.ToString
			Vendor_ = Vendor.ToString
			Monitor_ = Monitor
			DatePC_ = DatePC
		End Sub

		''' <summary>
		''' Create new Software object
		''' </summary>
		Public Sub New(NomeSoftware, VersioneSoftware, Vendor, RegId, Monitor)
			NomeSoftware_ = NomeSoftware.ToString
			VersioneSoftware_ = VersioneSoftware.ToString
			Vendor_ = Vendor.ToString
			Monitor_ = Monitor
			' RegId is also converted with ToString, so it too must be given a value.
			RegID_ = RegId.ToString
		End Sub

		Public ReadOnly Property Monitor As Boolean
			Get
				Return Monitor_
			End Get
		End Property

		Public ReadOnly Property Id_Software As Integer
			Get
				Return Id_Software_
			End Get
		End Property

		Public ReadOnly Property VersioneSoftware As String
			Get
				Return VersioneSoftware_
			End Get
		End Property

		Public ReadOnly Property NomeSoftware As String
			Get
				Return NomeSoftware_
			End Get
		End Property

		Public ReadOnly Property Vendor As String
			Get
				Return Vendor_
			End Get
		End Property

		Public ReadOnly Property RegID As String
			Get
				Return RegID_
			End Get
		End Property

		Public ReadOnly Property DatePC As String
			Get
				Return DatePC_
			End Get
		End Property

	End Class

	<Serializable()>
	Public Class ReportSoftwareVersion
		Inherits DbRecord
		Private NameSoftware_ As String
		Private VersioneSoftware_ As String
		Private IdComputer_ As String
		Private DataRilevazione_ As String

		Public Sub New(NameSoftware, VersioneSoftware, IdComputer, DataRilevazione)
			NameSoftware_ = NameSoftware
			VersioneSoftware_ = VersioneSoftware
			IdComputer_ = IdComputer
			DataRilevazione_ = DataRilevazione
		End Sub

		Public ReadOnly Property NameSoftware As String
			Get
				Return NameSoftware_
			End Get
		End Property

		Public ReadOnly Property VersioneSoftware As String
			Get
				Return VersioneSoftware_
			End Get
		End Property

		Public ReadOnly Property IdComputer As String
			Get
				Return IdComputer_
			End Get
		End Property

		Public ReadOnly Property DataRilevazione As String
			Get
				Return DataRilevazione_
			End Get
		End Property

	End Class

	''' <summary>
	''' Groups the computers related to one program into lists: current installs, new installs,
	''' removals and updates. On construction it looks up the program's id in the software table.
	''' </summary>
	<Serializable()>
	Public Class ReportSoftware
		Inherits DbRecord
		Private IdSoftware_ As Int64
		Private NomeSoftware_ As String
		Private VersioneSoftware_ As String
		Private Vendor_ As String
		Private CurrentlyInstall_ As List(Of Computer)
		Private NewInstall_ As List(Of Computer)
		Private Removed_ As List(Of Computer)
		''' <summary>
		''' Created here because no constructor parameter supplies it. UpdatedAddPC is the only
		''' member that adds to it.
		''' </summary>
		Private Updated_ As New List(Of Computer)
		Private Monitor_ As Boolean

		''' <summary>
		''' Convenience overload that starts with three empty lists and Monitor set to True.
		''' </summary>
		Public Sub New(NomeSoftware, VersioneSoftware, Vendor)
			Me.New(NomeSoftware, VersioneSoftware, Vendor, New List(Of PCData.Computer), New List(Of PCData.Computer), New List(Of PCData.Computer), True)
		End Sub

		''' <summary>
		''' The three lists are stored by reference, so the caller's lists and this report share the
		''' same entries.
		''' </summary>
		Public Sub New(NomeSoftware, VersioneSoftware, Vendor, CurrentlyInstall, NewInstall, Removed, Monitor)
			NomeSoftware_ = NomeSoftware.ToString
			VersioneSoftware_ = VersioneSoftware.ToString
			Vendor_ = Vendor.ToString
			Monitor_ = Monitor
			CurrentlyInstall_ = CurrentlyInstall
			NewInstall_ = NewInstall
			Removed_ = Removed

			Dim ConnectionSQLite As SQLiteConnection
			Dim Adapter As SQLiteDataAdapter
			Dim dataset As New DataSet()
			Dim connectionString As String = "Data Source=" & Application.StartupPath & "\db.sqlite;"
			'open db connection
			ConnectionSQLite = New SQLiteConnection(connectionString)
            Dim db As Database
            Adapter = New SQLiteDataAdapter("SELECT * FROM software", ConnectionSQLite)
			'write selected data in a dataset
			Adapter.Fill(dataset, "software")
            db = Database.GetInstance()
            ' Matches exact name, version and vendor. Each value passes through Database.Escape
            ' before it is placed inside the quoted filter text. If several rows match, the last
            ' id is kept. If none match, IdSoftware_ stays 0.
            Dim rows As DataRow() = dataset.Tables("software").Select("SoftwareName='" & db.Escape(NomeSoftware_) & "' AND SoftwareVersion='" & db.Escape(VersioneSoftware_) & "' AND Vendor='" & db.Escape(Vendor_) & "'")
			For Each row As DataRow In rows
                IdSoftware_ = row("Id")
			Next
            'close db connection
            ConnectionSQLite.Close()
        End Sub
		Public ReadOnly Property Id_Software As Int64
			Get
				Return IdSoftware_
			End Get
		End Property

		Public ReadOnly Property VersioneSoftware As String
			Get
				Return VersioneSoftware_
			End Get
		End Property

		Public ReadOnly Property NomeSoftware As String
			Get
				Return NomeSoftware_
			End Get
		End Property

		Public ReadOnly Property Vendor As String
			Get
				Return Vendor_
			End Get
		End Property

		''' <summary>
		''' Typed as Object, so callers must cast to List(Of Computer). This returns the same list
		''' that GetCurrentlyInstallListPC returns.
		''' </summary>
		Public ReadOnly Property CurrentlyInstall As Object
			Get
				Return CurrentlyInstall_
			End Get
		End Property

		Public ReadOnly Property NewInstall As Object
			Get
				Return NewInstall_
			End Get
		End Property

		Public Sub CurrentlyInstallAddPC(pc As CommonLibrary.PCData.Computer)
			CurrentlyInstall_.Add(pc)
		End Sub

		Public Sub CurrentlyInstallRemovePC(pc As CommonLibrary.PCData.Computer)
			' List.Remove uses Computer.Equals, so the first computer with the same name is
			' removed, even if it is a different instance. Nothing happens if no name matches.
			CurrentlyInstall_.Remove(pc)
		End Sub

		Public Sub NewInstallAddPC(pc As CommonLibrary.PCData.Computer)
			NewInstall_.Add(pc)
		End Sub

		Public Sub NewInstallRemovePC(pc As CommonLibrary.PCData.Computer)
			NewInstall_.Remove(pc)
		End Sub

		Public Sub RemovedAddPC(pc As CommonLibrary.PCData.Computer)
			Removed_.Add(pc)
		End Sub

		Public Sub RemovedRemovePC(pc As CommonLibrary.PCData.Computer)
			Removed_.Remove(pc)
		End Sub

		''' <summary>
		''' Builds a Computer from the database for each call, so every call reloads the computer
		''' table. An unknown id adds a Computer with Nothing fields.
		''' </summary>
		Public Sub UpdatedAddPC(Id_Computer As Integer)
			Updated_.Add(New Computer(Id_Computer))
		End Sub

		''' <summary>
		''' Returns the same list as the NewInstall property, not a copy.
		''' </summary>
		Public Function GetInstallListPC()
			Return NewInstall_
		End Function

		Public Function GetRemovedListPC()
			Return Removed_
		End Function

		Public Function GetCurrentlyInstallListPC()
			Return CurrentlyInstall_
		End Function

		Public Function GetUpdatedListPC()
			Return Updated_
		End Function

		''' <summary>
		''' Untyped property; it returns the same list as GetRemovedListPC.
		''' </summary>
		Public ReadOnly Property Removed
			Get
				Return Removed_
			End Get
		End Property

		Public ReadOnly Property Updated
			Get
				Return Updated_
			End Get
		End Property

		Public ReadOnly Property Monitor
			Get
				Return Monitor_
			End Get
		End Property

	End Class


	''' <summary>
	''' One row of a process report: process name, memory and date for a named computer, plus an
	''' approval flag.
	''' </summary>
	<Serializable()>
	Public Class ReportProcess
		Inherits DbRecord
        Private NameProcess_ As String
        Private MemoryProcess_ As Integer
        Private NameComputer_ As String
        Private DateProcess_ As Integer
        Private Approved_ As Boolean
        ''' <summary>
        ''' MemoryProcess arrives as Int64 but is stored as Integer. A value above 2147483647 raises
        ''' OverflowException during construction.
        ''' </summary>
        Public Sub New(NameComputer As String, NameProcess As String, MemoryProcess As Int64, DateProcess As Integer, Approved As Boolean)
            NameComputer_ = NameComputer
            NameProcess_ = NameProcess
            MemoryProcess_ = MemoryProcess
            DateProcess_ = DateProcess
            Approved_ = Approved
        End Sub

        Public ReadOnly Property NameComputer As String
            Get
                Return NameComputer_
            End Get
        End Property

        Public ReadOnly Property NameProcess As String
            Get
                Return NameProcess_
            End Get
        End Property

        Public ReadOnly Property MemoryProcess As Integer
            Get
                Return MemoryProcess_
            End Get
        End Property

        ''' <summary>
        ''' Returns the Integer date as a String.
        ''' </summary>
        Public ReadOnly Property DateProcess As String
            Get
                Return DateProcess_
            End Get
        End Property

        Public ReadOnly Property Approved As Boolean
            Get
                Return Approved_
            End Get
        End Property
    End Class


    ''' <summary>
    ''' Server settings: listening port, retention days, exception capture, SMTP mail settings,
    ''' error level and registry logging.
    ''' </summary>
    <Serializable()>
    Public Class Config
        Inherits DbRecord
        Private ServerPort_ As Integer
        Private MaxDayToKeep_ As Integer
        Private CaptureException_ As Boolean
		Private SmtpServer_ As String
		Private SmtpPort_ As Integer
		Private SmtpUser_ As String
		Private SmtpPassword_ As String
        Private ErrorLevel_ As Integer
		Private RegistryLog_ As Boolean
        Private MailFrom_ As String
		Private SSLTSL_ As String

		Public Sub New(ServerPort As String, MaxDayToKeep As String, CaptureException As Boolean, SmtpServer As String, SmtpPort As Integer,
					   SmtpUser As String, SmtpPassword As String, ErrorLevel As Integer, RegistryLog As Boolean, MailFrom As String, SSHTSL As String)
            ' ServerPort and MaxDayToKeep arrive as strings and are converted to Integer on
            ' assignment, so "8080" becomes 8080. A non-numeric string raises
            ' InvalidCastException.
            ServerPort_ = ServerPort
            MaxDayToKeep_ = MaxDayToKeep
            CaptureException_ = CaptureException
			SmtpServer_ = SmtpServer
			SmtpPort_ = SmtpPort
			SmtpUser_ = SmtpUser
			SmtpPassword_ = SmtpPassword
            ErrorLevel_ = ErrorLevel
			RegistryLog_ = RegistryLog
			MailFrom_ = MailFrom
			' The SSHTSL argument is what the SSLTSL property later returns.
			SSLTSL_ = SSHTSL
        End Sub

		Public ReadOnly Property SSLTSL As String
			Get
				Return SSLTSL_
			End Get
		End Property


		Public ReadOnly Property MailFrom As String
			Get
				Return MailFrom_
			End Get
		End Property

		Public ReadOnly Property ErrorLevel As Integer
			Get
				Return ErrorLevel_
			End Get
		End Property

		Public ReadOnly Property RegistryLog As Boolean
			Get
				Return RegistryLog_
			End Get
		End Property

		Public ReadOnly Property ServerPort As Integer
            Get
                Return ServerPort_
            End Get
        End Property
        Public ReadOnly Property MaxDayToKeep As Integer
            Get
                Return MaxDayToKeep_
            End Get
        End Property

        Public ReadOnly Property CaptureException As Boolean
            Get
                Return CaptureException_
            End Get
        End Property

		Public ReadOnly Property SmtpServer As String
			Get
				Return SmtpServer_
			End Get
		End Property

		Public ReadOnly Property SmtpPort As Integer
			Get
				Return SmtpPort_
			End Get
		End Property

		Public ReadOnly Property SmtpUser As String
			Get
				Return SmtpUser_
			End Get
		End Property

		Public ReadOnly Property SmtpPassword As String
			Get
				Return SmtpPassword_
			End Get
		End Property
    End Class

    ''' <summary>
    ''' A scheduled job: a destination, a type, a frequency, and a day, hour and minute stored as
    ''' given, with no range checks.
    ''' </summary>
    <Serializable()>
    Public Class SCHEDULE
        Inherits DbRecord
        Private destination_ As String
        Private type_ As String
        Private frequency_ As String
        Private day_ As Integer
        Private hour_ As Integer
        Private minute_ As Integer

        Public Sub New(destination As String, type As String, frequency As String, day As Integer, hour As Integer, minute As Integer)
            destination_ = destination
            type_ = type
            frequency_ = frequency
            day_ = day
            hour_ = hour
            minute_ = minute
        End Sub
        Public ReadOnly Property destination As String
            Get
                Return destination_
            End Get
        End Property

        Public ReadOnly Property type As String
            Get
                Return type_
            End Get
        End Property
        Public ReadOnly Property frequency As String
            Get
                Return frequency_
            End Get
        End Property
        Public ReadOnly Property day As Integer
            Get
                Return day_
            End Get
        End Property
        Public ReadOnly Property hour As Integer
            Get
                Return hour_
            End Get
        End Property
        Public ReadOnly Property minute As Integer
            Get
                Return minute_
            End Get
        End Property
    End Class


    ''' <summary>
    ''' Holds an uninstall command string for a computer, together with an interactive setting kept
    ''' as text.
    ''' </summary>
    <Serializable()>
    Public Class Uninstall
        Inherits DbRecord
        Private Uninstallation_String_ As String
        Private Interactive_ As String
        Private Computer_ As String
        Public Sub New(Uninstallation_String, Interactive, Computer)
            Uninstallation_String_ = Uninstallation_String
            Interactive_ = Interactive
            Computer_ = Computer
        End Sub
        Public ReadOnly Property Uninstallation_String As String
            Get
                Return Uninstallation_String_
            End Get
        End Property
        Public ReadOnly Property Interactive As String
            Get
                Return Interactive_
            End Get
        End Property
        Public ReadOnly Property Computer As String
            Get
                Return Computer_
            End Get
        End Property
    End Class

End Class
