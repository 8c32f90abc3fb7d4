' Holds one snapshot of machine data: CollectData fills the fields by calling each Searcher
' function in turn, and the read-only properties hand those fields back as Object. Until
' CollectData has run, every property returns Nothing; callers cast to the PCData type or List
' that Searcher built.
Imports System.Management
Imports System.Net
Imports System.Collections.Generic
Imports Microsoft.Win32
<Serializable()> Public Class clsWMI

    Private m_OperatingSystem As PCData.OperatingSystem
    Private m_Computer As PCData.Computer
    Private m_ProcessList As List(Of PCData.Process)
    Private m_SoftwareList As List(Of PCData.Software)
    Private m_User As PCData.User
    Private m_Disk As List(Of PCData.Disk)
    Private m_Processor As List(Of PCData.Processor)
    Private objMgmt As ManagementObject
    Private m_StrDomain As String
    Private m_strManufacturer As String
    Private m_StrModel As String
    Private m_strSystemType As String
    Private m_strTPM As String
    Private Process(256) As String
    Private ProcessMemory(256) As String
    Private m_strProcessName As String
    Private m_strProcessMemory As Integer
    Private m_StrDomainRole As String
    Private m_strNomeSoftware As String
    Private m_strVersioneSoftware As String
    Private m_strVendor As String
    Private m_strInstallLocation As String

    ''' <summary>
    ''' This initializer runs before the body of New, so the empty-name fallback there sees its
    ''' value.
    ''' </summary>
    Private m_strUsername As String = My.User.Name
    Private m_strIP As String

    Sub New()
        MyBase.New()

        If m_strUsername.Length = 0 Then m_strUsername = Environment.UserName
        ' Unlike Searcher.GetUser, this takes the first address of any family, so it can be an
        ' IPv6 address.
        m_strIP = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName()).AddressList(0).ToString()

    End Sub

    Public Sub CollectData()
        ' Calls run in this order and the first exception stops the rest: fields already assigned
        ' keep their new values, later ones keep whatever they held before.
        Try
            m_OperatingSystem = Searcher.GetOperatingSystem()
            m_ProcessList = Searcher.GetProcess()
            m_Computer = Searcher.GetComputer()
            m_SoftwareList = Searcher.GetSoftware()
            m_User = Searcher.GetUser()
            m_Disk = Searcher.GetDisk()
            m_Processor = Searcher.GetProcessor()
        Catch ex As Exception
            MsgBox("Error Collecting Data" & ex.ToString)
            If m_ProcessList Is Nothing OrElse m_ProcessList.Count = 0 Then MsgBox("m_Processor")
            If m_ProcessList Is Nothing OrElse m_ProcessList.Count = 0 Then MsgBox("m_Processor")
        End Try
    End Sub

    ''' <summary>
    ''' Each property returns the field reference itself, so a caller changing a returned list
    ''' changes this object's list.
    ''' </summary>
    Public ReadOnly Property GetOperatingSystem() As Object
        Get
            Return m_OperatingSystem
        End Get
    End Property

    Public ReadOnly Property GetProcessList() As Object
        Get
            Return m_ProcessList
        End Get
    End Property

    Public ReadOnly Property GetComputer() As Object
        Get
            Return m_Computer
        End Get
    End Property

    Public ReadOnly Property GetSoftwareList() As Object
        Get
            Return m_SoftwareList
        End Get
    End Property

    Public ReadOnly Property GetUser() As Object
        Get
            Return m_User
        End Get
    End Property

    Public ReadOnly Property GetDisk() As Object
        Get
            Return m_Disk
        End Get
    End Property

    Public ReadOnly Property GetProcessor() As Object
        Get
            Return m_Processor
        End Get
    End Property

End Class
