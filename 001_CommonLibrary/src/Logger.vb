Imports System.IO
Imports System.Windows.Forms

Public Class Logger

    ''' <summary>
    ''' Severity runs from LOG_DEBUG 1 to LOG_CRIT 5. The last five names are aliases that share the
    ''' values of ERR, WARNING and INFO.
    ''' </summary>
    Public Enum ErrorLevel
        LOG_CRIT = 5
        LOG_ERR = 4
        LOG_WARNING = 3
        LOG_INFO = 2
        LOG_DEBUG = 1
        HIGH_DANGERS = LOG_ERR
        LOW_DANGERS = LOG_WARNING
        NOTICE = LOG_INFO
        High = LOG_ERR
        Low = LOG_WARNING
    End Enum
    ''' <summary>
    ''' Created lazily by GetInstance on the first file write, then shared by every later call.
    ''' </summary>
    Protected Shared instance_ As Logger = Nothing

    ''' <summary>
    ''' Until SetLogLevel is called, only LOG_ERR and LOG_CRIT messages pass the level filter.
    ''' </summary>
    Protected Shared MinimumErrorLevel As ErrorLevel = ErrorLevel.LOG_ERR
    Protected Shared RegistryLog As Boolean
    Protected stream_ As StreamWriter

    ''' <summary>
    ''' Opens a new file under a logs folder relative to the current directory, named by the start
    ''' time to the second. On failure stream_ stays Nothing, so later file writes fall into Log's
    ''' catch.
    ''' </summary>
    Protected Sub New()
        Try
            Directory.CreateDirectory(".\logs")
            stream_ = New StreamWriter(String.Format(".\logs\log_{0:yyyyMMddHHmmss}.log", DateTime.Now))
        Catch error_ As Exception
            MessageBox.Show("Error New Log" + error_.StackTrace)
        End Try
    End Sub

    Protected Shared Function GetInstance() As Logger
        If instance_ Is Nothing Then instance_ = New Logger
        Return instance_
    End Function

    ''' <summary>
    ''' Sends the message to the Windows event log when SetTypeLog set True, otherwise to the shared
    ''' file. Either way it is written only if level is at least MinimumErrorLevel.
    ''' </summary>
    Public Shared Sub Log(ByVal level As ErrorLevel, ByVal message As String)
        Dim TypeLog As System.Diagnostics.EventLogEntryType
        If MinimumErrorLevel = 0 Then
            SetLogLevel(0)
        End If


        If RegistryLog = True Then
            If level >= MinimumErrorLevel Then
                ' Event types map as follows: LOG_ERR gives Warning, levels 3 and below give
                ' Information, and LOG_CRIT gives Error. For example, LOG_WARNING 3 becomes
                ' Information.
                If level = ErrorLevel.LOG_ERR Then
                    TypeLog = EventLogEntryType.Warning
                End If
                If level <= 3 Then
                    TypeLog = EventLogEntryType.Information
                End If
                If level > 4 Then
                    TypeLog = EventLogEntryType.Error
                End If
                Try
                    If Not EventLog.SourceExists("IT-Asset-Tool Server") Then
                        EventLog.CreateEventSource("IT-Asset-Tool Server", "ZALVAVIA Server")
                    End If
                    Dim eventLog1 As New EventLog
                    eventLog1.Source = "IT-Asset-Tool Server"
                    Try
                        EventLog.WriteEntry(eventLog1.Source, message, TypeLog)
                    Catch error_ As Exception
                        MsgBox("Error Log" + error_.ToString, MsgBoxStyle.Critical)
                    End Try
                Catch ex As Exception
                    MsgBox(message)
                End Try
            End If
        Else
            If level >= MinimumErrorLevel Then
                Try
                    ' Each line holds the timestamp, the level and the message, and is flushed at
                    ' once so the file stays current.
                    GetInstance().stream_.WriteLine(String.Format("{0:yyyy-MM-dd HH:mm:ss} {1} {2}", DateTime.Now, level, message))
                    GetInstance().stream_.Flush()
                Catch error_ As Exception
                    MessageBox.Show(error_.StackTrace)
                    MessageBox.Show(String.Format("{0:yyyy-MM-dd HH:mm:ss} {1} {2}", DateTime.Now, level, message))
                End Try
            End If
        End If
    End Sub


    Public Shared Sub SetLogLevel(ByVal MinimumErrorLevel_)
        MinimumErrorLevel = MinimumErrorLevel_
    End Sub
    Public Shared Sub SetTypeLog(ByVal RegistryLog_)
        RegistryLog = RegistryLog_
    End Sub
End Class
