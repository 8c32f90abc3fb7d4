' Backs the main server window: loading checks the licence, starts the listener process if needed,
' resets the connected-client list and fills status labels with the database size, the local
' version and a downloaded version string. The constructor reads config.CaptureException,
' optionally installs global exception handlers, builds the controls and only then sets db, so db
' exists before the Load handler calls db.GetIfIsLicensed. The public fields near the end hold the
' form's working state: current filters, the licence flag and lists of PCData items that start
' empty rather than Nothing.
Imports Microsoft.Win32
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports CommonLibrary
Imports System.Net
Imports System.IO
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets other parts of the class attach to these controls' events with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents InteractiveUninstallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn3133 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3134 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3135 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3136 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3137 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3138 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn650 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3139 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3140 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3141 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3142 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn651 As System.Windows.Forms.DataGridViewCheckBoxColumn

    Public Shared columDatagridSelected As Integer = 0
    Private WithEvents PrintDialog1 As New PrintDialog
    Private WithEvents docToPrint As New Printing.PrintDocument
    Public Shared ManagementDate As CommonLibrary.ManagementDate = New CommonLibrary.ManagementDate
    Public Shared possible_close_ZALVAVIA As Boolean = True

    ''' <summary>
    ''' The format puts the timestamp ({1}) first, then the message ({2}), two line breaks ({0}) and
    ''' the full exception text with stack trace ({3}).
    ''' </summary>
    Public Sub CurrentDomain_UnhandledException(ByVal sender As Object, _
                                   ByVal args As UnhandledExceptionEventArgs)
        Dim e As Exception = CType(args.ExceptionObject, Exception)
        MessageBox.Show(String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}{0}{0}{3}", _
                        Environment.NewLine, _
                        DateTime.Now, _
                        e.Message, _
                        e.ToString()))
    End Sub

    ''' <summary>
    ''' Uses the same message layout as the AppDomain handler, but for exceptions raised on the
    ''' Windows Forms UI thread.
    ''' </summary>
    Public Sub Application_ThreadException(ByVal sender As Object, _
                           ByVal args As ThreadExceptionEventArgs)
        Dim e As Exception = args.Exception
        MessageBox.Show(String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2}{0}{0}{3}", _
                        Environment.NewLine, _
                        DateTime.Now, _
                        e.Message, _
                        e.ToString))
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The shared Instance is set before anything else in Load, so later steps and other code
        ' reached from them can already use it.
        FormServer.Instance = Me

        Me.ImageList1.Images.Add("Windows", My.Resources.Windows)

        Try

            Dim dbfullfilename As String = Application.StartupPath + "\db.sqlite"
            Dim f As New IO.FileInfo(dbfullfilename)


            Dim result As Boolean = False

            ' Any exception in this Try, including from GetIfIsLicensed, is silently swallowed, so
            ' licence_accepted stays False and ComboBox6 keeps its designer selection.
            result = db.GetIfIsLicensed()

                If result Then
                licence_accepted = True
                Me.ControlBox = True

                    Button1.Enabled = True
                    Button4.Enabled = True
            End If


            ' If the form is not licensed, the tab control opens on the licence page.
            If result = False Then
                'license tab
                GridReportPCSoftware.SelectedTab = TabPage9
            End If


            ' Index 1 is the second item, so fewer than two items throws, and the empty Catch
            ' hides it.
            ComboBox6.SelectedIndex = 1

        Catch ex As Exception

        End Try 
        'END license AREA

        'Launch The LISTENER

        Dim process1 As Process() = Process.GetProcessesByName("ListenerZALVAVIA")
        Dim process2 As Process() = Process.GetProcessesByName("ListenerZALVAVIA.vshost")
        ' Two names are checked so a copy started through the Visual Studio hosting process also
        ' counts. Only when neither is found is a new listener started.
        If (process1.Length = 0 And process2.Length = 0) Then
            Dim CurrentDir As String = Application.StartupPath
            Try
                ' If the start fails, a message is shown and Load carries on without a listener.
                System.Diagnostics.Process.Start(IO.Path.Combine(CurrentDir, "ListenerZALVAVIA.exe"))
            Catch ex As Exception
                MsgBox("Listener File Not Found!!")
            End Try
        End If


        ' Any earlier dictionary is replaced by an empty one before the list box is refreshed from
        ' it.
        ConnectedClientList = New Dictionary(Of Integer, String)

        Me.UPdate_Listbox_Connected()

        'print the DB size
        Dim f3 As New System.IO.FileInfo(Application.StartupPath + "\db.sqlite")
        If f3.Exists Then
            ' VB "/" is floating division, so 1536 bytes shows as "1.5 Kb". The path
            ' resolves against the startup folder.
            Label11.Text = (f3.Length / 1024) & " Kb"
        End If

        Try
            ' The file name is relative, so it is resolved against the current working directory,
            ' not against StartupPath.
            Label10.Text = FileVersionInfo.GetVersionInfo("ServerZALVAVIA.exe").FileVersion

            Using wc As New Net.WebClient
                Label15.Text = wc.DownloadString("http://www.inventory-vendor.example/download/version.txt")
            End Using
            ' This is an exact string comparison, so any extra whitespace or newline in the
            ' downloaded text also turns the label red. If the download fails, the Catch skips the
            ' comparison and Label15 keeps its old text.
            If Not Label15.Text = Label10.Text Then
                Label15.ForeColor = Color.Red
            End If
        Catch ex As Exception

        End Try

        Try
            ' CreateDirectory does nothing if the folder already exists, and any other failure is
            ' ignored.
            System.IO.Directory.CreateDirectory(Application.StartupPath + "\Reports\")
        Catch e1 As Exception
        End Try


    End Sub

    Public stop_report As Boolean = False

    Sub New()

        Dim Is_Error_capture_enabled As Boolean = False
        ' If reading the setting throws, capture stays disabled.
        Try

            Is_Error_capture_enabled = config.CaptureException
        Catch ex As Exception
        End Try

        If Is_Error_capture_enabled = True Then
            ' The handlers are registered before InitializeComponent, so errors raised while
            ' building the controls can already be reported.
            AddHandler Application.ThreadException, New System.Threading.ThreadExceptionEventHandler(AddressOf Me.Application_ThreadException)
            AddHandler AppDomain.CurrentDomain.UnhandledException, New UnhandledExceptionEventHandler(AddressOf Me.CurrentDomain_UnhandledException)
        End If

        'always do this, otherwise fail
        InitializeComponent()

        db = Database.GetInstance

    End Sub

#Region "property"

    Public EasyQuery As CommonLibrary.EasyQueryClass = New CommonLibrary.EasyQueryClass
    Public ctrl As Boolean = False
    Public computer As String = ""
    Public os As String = ""
    Public process_filter As String = ""
    Public software As String = ""
    Public Reportsoftware As String = ""
    Public Reportprocess As String = ""
    Public ReportPCsoftware As String = ""
    Public user As String = ""
    Public print_option As Integer = 0
    ''' <summary>
    ''' This flag is only ever set to True, by Load, when the database reports a licence.
    ''' </summary>
    Public licence_accepted As Boolean = False
    Public ProgressBarReportSoftware As Integer = 0
    Public TMPSoftwareReportList As New List(Of PCData.ReportSoftware)

    
    Public choice As ComboBox = Nothing

    Public PopulatedUsers As New List(Of PCData.User)
    Public PopulatedOS As New List(Of PCData.OperatingSystem)
    Public PopulatedSoftwares As New List(Of PCData.Software)
    Public PopulatedProcess As New List(Of PCData.Process)
    Public PopulatedComputers As New List(Of PCData.Computer)
    Public PC_TO_Uninstall As New List(Of PCData.Computer)

#End Region

 
End Class
