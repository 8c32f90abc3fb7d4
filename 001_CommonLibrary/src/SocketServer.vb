Imports System.Net
Imports System.Net.Sockets
Imports System.Collections.Generic
Imports System.Threading


Public Class SocketServer
    'declaration of Class Socket 
    'Declaration Event
    Event OnClientConnect As Declarations.ClientConnect
    Event OnClientDisconnect As Declarations.ClientDisconnect
    Event OnDataReceived As Declarations.DataReceived

    ' dichirazione variabili.
    Private m_clientCount As Integer = 0
    Private m_mainSocket As Socket
    Private m_workerSocketList As IDictionary(Of Integer, Socket) = New Concurrent.ConcurrentDictionary(Of Integer, Socket)
    Private pfnWorkerCallBack As AsyncCallback

    Private accept_paket As Boolean = True 'da togliere

    'Listen 
    ' funzione per ascolto del server.
    Public Sub Listen(ByVal port As Integer)

        Dim nMaxConnection As Integer = 1000
        Dim ipa As IPAddress = IPAddress.Any


        Try

            m_mainSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            m_mainSocket.Bind(New IPEndPoint(ipa, port))
            m_mainSocket.Listen(nMaxConnection)
            m_mainSocket.BeginAccept(AddressOf InternalOnClientConnect, Nothing)

        Catch se As SocketException
            Console.WriteLine(Now & " - " & se.ToString())
            System.Environment.Exit(1)
        End Try

    End Sub
    'fine listen

    'OnClientConnect
    ' funzione per il connessione del client.
    Public Sub InternalOnClientConnect(ByVal asyn As IAsyncResult)
        Try

            ' accept the connection and count the n° connected. 
            Dim workerSocket As Socket = m_mainSocket.EndAccept(asyn)

            Interlocked.Increment(m_clientCount)
            'And add to dictionary
            m_workerSocketList.Add(m_clientCount, workerSocket)

            ' the connect handlers run before the first data can arrive
            RaiseEvent OnClientConnect(m_clientCount)
            ' aspetta per i paket da qualiasi client
            WaitForData(workerSocket, m_clientCount)

            ' riastattiva lisenting per client

            m_mainSocket.BeginAccept(AddressOf InternalOnClientConnect, Nothing)
        Catch se As ObjectDisposedException
            Debugger.Log(0, "1", "\n OnClientConnection: Socket has been closed\n")
        Catch se As SocketException
            ' a failed accept must not stop the server accepting the next clients
            m_mainSocket.BeginAccept(AddressOf InternalOnClientConnect, Nothing)
        End Try
    End Sub
    'fine connect 


    'WaitForData
    ' funzione aspetta il paket dal client.
    Public Sub WaitForData(ByVal soc As Socket, ByVal clientNumber As Integer)
        Try
            If pfnWorkerCallBack Is Nothing Then
                pfnWorkerCallBack = New AsyncCallback(AddressOf InternalOnDataReceived)
            End If
            Dim theSocPkt As New SocketPacket(soc, clientNumber)
            soc.BeginReceive(theSocPkt.Data, 0, theSocPkt.Data.Length, SocketFlags.None, pfnWorkerCallBack, theSocPkt)
        Catch se As SocketException

        End Try
    End Sub
    'fine atendi data

    'OnDataReceived -> InternalOnDataReceived
    ' generare un evento per il pacchetto dei dati accettati
    Public Sub InternalOnDataReceived(ByVal asyn As IAsyncResult)
        Dim socketData As SocketPacket = asyn.AsyncState
        Dim nBytesRec As Integer

        Try
            nBytesRec = socketData.Socket.EndReceive(asyn)

            ' No bytes: the client closed the connection.
            If nBytesRec = 0 Then
                CloseConnection(socketData.ConnectionNumber)
                Exit Sub
            End If
            If nBytesRec > 0 Then
                Dim data(nBytesRec - 1) As Byte
                Array.Copy(socketData.Data, data, data.Length)
                RaiseEvent OnDataReceived(data, socketData.ConnectionNumber)
            End If


            WaitForData(socketData.Socket, socketData.ConnectionNumber)

        Catch se As ObjectDisposedException
            Debugger.Log(0, "1", "\nInternalOnDataReceived: Socket has been closed\n")
        Catch se As SocketException

            If se.ErrorCode = 10054 Then
                Dim logMessage As String
                logMessage = " - Client  - " & socketData.ConnectionNumber & " Disconnected" & Environment.NewLine

                m_workerSocketList(socketData.ConnectionNumber) = Nothing
                m_workerSocketList.Remove(socketData.ConnectionNumber)
                Console.WriteLine(Now & logMessage)

                RaiseEvent OnClientDisconnect(socketData.ConnectionNumber)
            Else
            End If
        End Try
    End Sub
    'fine on data received


    'Send Response
    ' funzione di risposta
    Public Function SendRawData(ByVal clientId As Integer, ByVal data() As Byte) As Integer
        Dim nRetBytes As Integer = 0
        Try
            nRetBytes = m_workerSocketList(clientId).Send(data)
        Catch ex As Exception
            nRetBytes = -1
        End Try

        Return nRetBytes
    End Function
    'fine send data

    ' funzione per chiudere la connessione 
    ' closeConnection
    Public Sub CloseConnection(ByVal ConnectionNumber As Integer)

        Try
            m_workerSocketList(ConnectionNumber).Close()
            m_workerSocketList.Remove(ConnectionNumber)
            RaiseEvent OnClientDisconnect(ConnectionNumber)
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format("{1:yyyy-MM-dd HH:mm:ss} : {2} -  ConnectionNumber {3}", Environment.NewLine, DateTime.Now, "CloseConnection ", ConnectionNumber))
        Catch ex As Exception

        End Try

    End Sub
    'fine close connection

End Class
'Fine Chiusura Classe Server
