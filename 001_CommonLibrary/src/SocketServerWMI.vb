Imports System
Imports System.Net.Sockets
Imports System.Collections.Generic
Imports System.Timers
Imports System.Xml

''' <summary>
''' Extends SocketServer with per-connection packet reassembly and an inactivity timeout. It hooks
''' the base class's connect, disconnect and data events.
''' </summary>
Public Class SocketServerWMI
    Inherits SocketServer
    'Variable client id
    Private r As New Random()

    'Creation and Initialization Socket
    ' dichirazione di Progetto.
    Event OnObjectReceived As Declarations.ObjectReceived
    ''' <summary>
    ''' Raised when a reassembled payload cannot be turned back into an object.
    ''' </summary>
    Event OnClientDisconnectForError As Declarations.ClientDisconnect

    'dichirazione variabile protetta
    Protected converter_ As IDictionary(Of Integer, ObjectConverter) = New Concurrent.ConcurrentDictionary(Of Integer, ObjectConverter)
    Protected timers_ As IDictionary(Of Integer, SocketTimeoutTimer) = New Concurrent.ConcurrentDictionary(Of Integer, SocketTimeoutTimer)

    ' Costruttore 
    Public Sub New()

        MyBase.New()


        'Add tree handler
        ' Funzione di choise per gli operazioni

        AddHandler OnDataReceived, AddressOf InternalDataReceived
        AddHandler OnClientConnect, AddressOf InternalClientConnected
        AddHandler OnClientDisconnect, AddressOf InternalClientDisconnected

    End Sub
    'fine new


    ' Funzione di connessione dei tree clienti con il server con timeout.
    'InternalClientConnected
    Public Sub InternalClientConnected(ByVal connectionNumber As Integer)
        ' Add through IDictionary throws ArgumentException if this connection number is already
        ' registered.
        converter_.Add(connectionNumber, New ObjectConverter)
        ' The Integer.MaxValue interval passed here is replaced by 360000 before the timer is
        ' enabled, so only the later value takes effect.
        Dim my_timer As SocketTimeoutTimer = New SocketTimeoutTimer(Integer.MaxValue)
        timers_.Add(connectionNumber, my_timer)
        AddHandler my_timer.Elapsed, AddressOf OnTimedEvent
        my_timer.connectionNumber = connectionNumber
        ' 360000 ms is 6 minutes; a connection with no incoming data for that long is closed by
        ' OnTimedEvent.
        my_timer.Interval = 360000
        my_timer.Enabled = True
    End Sub
    'fine

    'timer per chisura connessione per timeout
    Private Sub OnTimedEvent( _
        ByVal source As Object, _
        ByVal e As ElapsedEventArgs)
        Dim source_timer As SocketTimeoutTimer = CType(source, SocketTimeoutTimer)
        ' Runs on a thread-pool thread. The timer uses the default AutoReset, so it keeps firing
        ' every interval until disconnection disposes it.
        CloseConnection(source_timer.connectionNumber)
        Console.WriteLine(Now & " - Client Disconnection for Timeout")
    End Sub

    '----------------------------------

    ' Funzione di disconnetione dei tree clienti con il server
    Public Sub InternalClientDisconnected(ByVal connectionNumber As Integer)

        Try
            ' Remove returns False for an unknown number, so a repeated disconnect leaves the map
            ' unchanged.
            converter_.Remove(connectionNumber)
        Catch ex As Exception

        End Try
        Dim old_timer As SocketTimeoutTimer = Nothing
        ' The timer is stopped and unhooked before disposal, so it no longer triggers
        ' CloseConnection for this connection number.
        If timers_.TryGetValue(connectionNumber, old_timer) Then
            old_timer.Stop()
            RemoveHandler old_timer.Elapsed, AddressOf OnTimedEvent
            old_timer.Dispose()
        End If
        timers_.Remove(connectionNumber)

        'database connected
        Dim db As Database = Database.GetInstance()
        db.RemoveConnected(connectionNumber.ToString)
        Console.WriteLine(Now & " - Internal Client Disconnect " & connectionNumber)
    End Sub


    ' Funzione per la ricezione dei dei tree clienti 
    ' new Polling
    'InternalDataReceived
    Public Sub InternalDataReceived(ByVal data() As Byte, ByVal connectionNumber As Integer)


        'connectionNumber is connection
        CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.LOG_DEBUG, String.Format("Reciving data from connectionNumber {0} - {1} byte(s)", connectionNumber, data.Length))


        Dim buff As Object = Nothing
        Try
            ' If the converter is gone or reassembly fails, the error is logged and buff stays
            ' Nothing, so the loop below does not run.
            buff = converter_(connectionNumber).riassembla(New ByteBuffer(data))
        Catch ex As Exception
            CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.LOG_DEBUG, String.Format("Error Riassembla. {1}{0}{2}", Environment.NewLine, ex.Message, ex.ToString))
        End Try

        ' Every chunk of data, even an incomplete packet, restarts the 6-minute timeout.
        If timers_.ContainsKey(connectionNumber) Then
            Try
                timers_(connectionNumber).Restart_timeout()
            Catch ex As Exception
                Dim s As String = ""
                For Each kv As Generic.KeyValuePair(Of Integer, SocketTimeoutTimer) In timers_
                    s &= kv.Key & Environment.NewLine
                Next
                s &= "Connection Number = " & connectionNumber & Environment.NewLine
                CommonLibrary.Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format(s))

                CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.LOG_ERR, String.Format("{1}{0}{2}", Environment.NewLine, ex.Message, ex.ToString))
                MsgBox(String.Format("Error See a log! {0:yyyy-MM-dd HH:mm:ss}", DateTime.Now))
            End Try
        End If


        ' One chunk can end several packets: each complete one is raised in turn.
        Do While buff IsNot Nothing
            'converte in Xml dopo riassemblati i pacchetti
            Dim obj As Object = ObjectConverter.ByteArrayToObject(buff.Data)
            ' A payload that cannot be deserialized raises the error event. The converter is then
            ' called with a Nothing buffer, and its result decides whether the loop goes on.
            If obj Is Nothing Then
                RaiseEvent OnClientDisconnectForError(connectionNumber)
                buff = converter_(connectionNumber).riassembla(New ByteBuffer(Nothing))
                Console.WriteLine(DateAndTime.Now() & " - Disconnected Client " & connectionNumber)
            End If

            ' Both branches raise the same event. A Ping is raised even when buff is Nothing; any
            ' other object is raised only when buff is not.
            If TypeOf (obj) Is Ping Then
                Console.WriteLine(Now & " - Reciving Ping - Connection Number " & connectionNumber)
                RaiseEvent OnObjectReceived(obj, connectionNumber)
            ElseIf buff IsNot Nothing Then
                RaiseEvent OnObjectReceived(obj, connectionNumber)
                Console.WriteLine(Now & " - Recived WMI - ConnectionNumber " & connectionNumber)
            End If
            ' An empty array adds no bytes and asks the converter for the next complete packet
            ' already buffered. Two packets in one chunk give the first from the data, the second
            ' here, then Nothing, which ends the loop.
            If buff IsNot Nothing Then buff = converter_(connectionNumber).riassembla(New ByteBuffer(New Byte() {}))
        Loop


    End Sub
    'fine on data received
End Class
